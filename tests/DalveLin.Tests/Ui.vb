Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives the program as a user does: each test runs on its own STA thread with a fresh main
''' window (the Form1 default instance of that thread), shown and linked by Timer1 to a bench unit
''' that starts erased. Modal windows are answered from a timer on the same thread.
''' </summary>
Module Ui
    Public ReadOnly Property Main As Form1
        Get
            Return Global.DalveLin.My.MyProject.Forms.Form1
        End Get
    End Property

    Sub Run(body As Action(Of Form1), Optional bench As Action = Nothing)
        Dim failure As Exception = Nothing
        Dim t As New Thread(
            Sub()
                Try
                    ResetBench()
                    If bench IsNot Nothing Then bench()
                    Main.Show()
                    Raise(Main, "Timer1_Tick")
                    body(Main)
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each w As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        w.Dispose()
                    Next
                End Try
            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.ToString())
    End Sub

    Sub ResetBench()
        ResetUnit()
        ftConnectStatus = 0
        avrConnectStatus = 0
        comErr = 0
        IgnChartInitialized = 0
        PjChartInitialized = 0
        PvChartInitialized = 0
    End Sub

    ''' <summary>
    ''' Calls a form's own event handler by name, as its control or timer would.
    ''' </summary>
    Sub Raise(target As Object, handler As String)
        Dim type As Type = target.GetType()
        Do While type.GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic) Is Nothing
            type = type.BaseType
        Loop
        type.GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {target, EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs action while answering the modal windows it opens, in order, and returns the text of
    ''' each (a message box's message, else the window's title); one past the answers is cancelled.
    ''' </summary>
    Function Answering(action As Action, ParamArray answers() As Action(Of Form)) As List(Of String)
        Dim seen As New List(Of String)
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Dim handled As New HashSet(Of Form)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each w As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    If w.Modal AndAlso w.Visible AndAlso Not handled.Contains(w) Then
                        handled.Add(w)
                        Dim field = w.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                        seen.Add(If(field Is Nothing, w.Text, CStr(field.GetValue(w))))
                        If pending.Count > 0 Then pending.Dequeue()(w) Else w.DialogResult = DialogResult.Cancel
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Assert.Empty(pending)
        Return seen
    End Function

    Public ReadOnly Ok As Action(Of Form) = Sub(w) w.DialogResult = DialogResult.OK
    Public ReadOnly Yes As Action(Of Form) = Sub(w) w.DialogResult = DialogResult.Yes

    ''' <summary>
    ''' Answers a file dialog with path.
    ''' </summary>
    Function File(path As String) As Action(Of Form)
        Return Sub(w)
                   AllControls(w).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   AllControls(w).OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
               End Sub
    End Function

    Function TempFile(extension As String) As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & extension)
    End Function

    Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function
End Module
