<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPvOpen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LabelPvErr = New System.Windows.Forms.Label()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.ButtonTest = New System.Windows.Forms.Button()
        Me.OpenPosition = New System.Windows.Forms.NumericUpDown()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.OpenPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelPvErr
        '
        Me.LabelPvErr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPvErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelPvErr.ForeColor = System.Drawing.Color.Red
        Me.LabelPvErr.Location = New System.Drawing.Point(29, 9)
        Me.LabelPvErr.Name = "LabelPvErr"
        Me.LabelPvErr.Size = New System.Drawing.Size(85, 22)
        Me.LabelPvErr.TabIndex = 166
        Me.LabelPvErr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(76, 64)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(55, 22)
        Me.ButtonCancel.TabIndex = 165
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonOk
        '
        Me.ButtonOk.Location = New System.Drawing.Point(15, 64)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(55, 22)
        Me.ButtonOk.TabIndex = 164
        Me.ButtonOk.Text = "OK"
        Me.ButtonOk.UseVisualStyleBackColor = True
        '
        'ButtonTest
        '
        Me.ButtonTest.Location = New System.Drawing.Point(76, 37)
        Me.ButtonTest.Name = "ButtonTest"
        Me.ButtonTest.Size = New System.Drawing.Size(55, 22)
        Me.ButtonTest.TabIndex = 163
        Me.ButtonTest.Text = "Test"
        Me.ButtonTest.UseVisualStyleBackColor = True
        '
        'OpenPosition
        '
        Me.OpenPosition.Location = New System.Drawing.Point(15, 38)
        Me.OpenPosition.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.OpenPosition.Name = "OpenPosition"
        Me.OpenPosition.Size = New System.Drawing.Size(55, 20)
        Me.OpenPosition.TabIndex = 162
        Me.OpenPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpenPosition.Value = New Decimal(New Integer() {240, 0, 0, 0})
        '
        'FormPvOpen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(148, 102)
        Me.Controls.Add(Me.LabelPvErr)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.ButtonTest)
        Me.Controls.Add(Me.OpenPosition)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormPvOpen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormPvOpen"
        Me.TopMost = True
        CType(Me.OpenPosition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelPvErr As Label
    Friend WithEvents ButtonCancel As Button
    Friend WithEvents ButtonOk As Button
    Friend WithEvents ButtonTest As Button
    Friend WithEvents OpenPosition As NumericUpDown
    Friend WithEvents Timer1 As Timer
End Class
