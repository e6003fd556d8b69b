Option Explicit On
Imports System.Timers
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A class-level Dim is Private in VB, so only code inside Form1 can reach this bitmap, and it
    ''' is Nothing until something assigns it. A Bitmap holds GDI+ memory, so whoever replaces it
    ''' owns disposing the previous one.
    ''' </summary>
    Dim memoryImage As Bitmap
    ''' <summary>
    ''' UInteger runs from 0 to 4294967295. Under VB's default integer overflow checking,
    ''' subtracting below zero or adding past the top raises OverflowException rather than wrapping.
    ''' That holds for data, bW, rxSize and txSize alike.
    ''' </summary>
    Dim data As UInteger
    Dim bW As UInteger
    ''' <summary>
    ''' rxSize is a separate field from rxData, so no declaration ties it to rxData.Length. Code
    ''' that indexes rxData by rxSize has to keep the two in step itself, or an index of rxSize or
    ''' above raises IndexOutOfRangeException.
    ''' </summary>
    Dim rxSize As UInteger
    Dim txSize As UInteger
    Dim ftStatus As Byte
    Dim ConnectTimerCnt As Byte
    ''' <summary>
    ''' These Public fields, unlike the Dim fields above, can be read and written by any code
    ''' holding a reference to this Form1 instance. Each starts at 0 when the form is constructed.
    ''' </summary>
    Public FormLoadInit As Byte
    Public CalibrateGear As Byte
    Public Timer1Cnt As Byte
    ''' <summary>
    ''' Public Const members are implicitly Shared, so other classes read them as Form1.NrOfControls
    ''' without an instance. The value is copied into calling code at compile time. VB array bounds
    ''' are upper-inclusive, so Dim a(NrOfControls - 1) gives 20 elements indexed 0 to 19, while Dim
    ''' a(NrOfControls) gives 21.
    ''' </summary>
    Public Const NrOfControls As Integer = 20   'max nr of ignition points
    ''' <summary>
    ''' Five here matches the five angle fields per ignition set, Ign1AngleTps1 to Ign1AngleTps5 and
    ''' the same for Ign2. It also matches the five CheckBoxIgn1_G and CheckBoxIgn2_G boxes declared
    ''' further down.
    ''' </summary>
    Public Const TpsNrOfControls As Integer = 5   'max nr of points of TPS axis
    Public Const PjNrOfControls As Integer = 10   'max nr of power jet points
    ''' <summary>
    ''' Three here, and in PvTpsNrOfControls, matches the three PwTps fields of each power jet set
    ''' and the three AngleTps fields of each power valve set. It also matches the three G check
    ''' boxes in each Pj and Pv group below.
    ''' </summary>
    Public Const PjTpsNrOfControls As Integer = 3   'max nr of points of TPS axis
    Public Const PvNrOfControls As Integer = 10   'max nr of Power Valve points
    Public Const PvTpsNrOfControls As Integer = 3   'max nr of points of TPS axis
    ''' <summary>
    ''' Each ignition set is seven ClassDrawIgnMap references: one Rpm, five AngleTps and one Tps.
    ''' Set 2 repeats set 1 field for field, so ignition takes 14, power jet and power valve take 10
    ''' each, and spark takes 2, for 36 in all. Every one is Nothing until assigned, and touching a
    ''' member before then throws NullReferenceException.
    ''' </summary>
    Public Ign1Rpm As ClassDrawIgnMap
    Public Ign1AngleTps5 As ClassDrawIgnMap
    ''' <summary>
    ''' The angle fields are declared from Tps5 down to Tps1, while the power jet and power valve
    ''' fields run upward from 1. Declaration order has no runtime effect, so each field is reached
    ''' only by its own name.
    ''' </summary>
    Public Ign1AngleTps4 As ClassDrawIgnMap
    Public Ign1AngleTps3 As ClassDrawIgnMap
    Public Ign1AngleTps2 As ClassDrawIgnMap
    Public Ign1AngleTps1 As ClassDrawIgnMap
    Public Ign1Tps As ClassDrawIgnMap
    Public Ign2Rpm As ClassDrawIgnMap
    Public Ign2AngleTps5 As ClassDrawIgnMap
    Public Ign2AngleTps4 As ClassDrawIgnMap
    Public Ign2AngleTps3 As ClassDrawIgnMap
    Public Ign2AngleTps2 As ClassDrawIgnMap
    Public Ign2AngleTps1 As ClassDrawIgnMap
    Public Ign2Tps As ClassDrawIgnMap
    ''' <summary>
    ''' Each power jet set has three PwTps fields between Rpm and Tps, against five angle fields for
    ''' ignition, matching PjTpsNrOfControls rather than TpsNrOfControls.
    ''' </summary>
    Public Pj1Rpm As ClassDrawIgnMap
    Public Pj1PwTps1 As ClassDrawIgnMap
    Public Pj1PwTps2 As ClassDrawIgnMap
    Public Pj1PwTps3 As ClassDrawIgnMap
    Public Pj1Tps As ClassDrawIgnMap
    Public Pj2Rpm As ClassDrawIgnMap
    Public Pj2PwTps1 As ClassDrawIgnMap
    Public Pj2PwTps2 As ClassDrawIgnMap
    Public Pj2PwTps3 As ClassDrawIgnMap
    Public Pj2Tps As ClassDrawIgnMap
    ''' <summary>
    ''' Each power valve set has the same five-field shape as a power jet set, with AngleTps in
    ''' place of PwTps, sized by PvTpsNrOfControls.
    ''' </summary>
    Public Pv1Rpm As ClassDrawIgnMap
    Public Pv1AngleTps1 As ClassDrawIgnMap
    Public Pv1AngleTps2 As ClassDrawIgnMap
    Public Pv1AngleTps3 As ClassDrawIgnMap
    Public Pv1Tps As ClassDrawIgnMap
    Public Pv2Rpm As ClassDrawIgnMap
    Public Pv2AngleTps1 As ClassDrawIgnMap
    Public Pv2AngleTps2 As ClassDrawIgnMap
    Public Pv2AngleTps3 As ClassDrawIgnMap
    Public Pv2Tps As ClassDrawIgnMap
    'spark energy
    Public Const NrOfSparkControls As Integer = 8
    ''' <summary>
    ''' Spark settings use only two references, one per axis named, against the eight points set by
    ''' NrOfSparkControls. Neither reference has a TPS counterpart.
    ''' </summary>
    Public SparkRpm As ClassDrawIgnMap
    Public SparkEnergy As ClassDrawIgnMap

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' From here on the fields are controls maintained by the Windows Forms designer, since the
    ''' class carries the DesignerGenerated attribute. Friend makes them reachable from anywhere in
    ''' this assembly, and WithEvents lets Handles clauses bind to their events. Renaming or
    ''' removing one by hand has to match every place the control is created and handled.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelFTconnect As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelAVRconnect As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelSoftwareVer As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonProgram As System.Windows.Forms.Button
    Friend WithEvents LabelProgram As System.Windows.Forms.Label
    Friend WithEvents LabelRead As System.Windows.Forms.Label
    Friend WithEvents ButtonRead As System.Windows.Forms.Button
    ''' <summary>
    ''' The type is written out as System.Windows.Forms.Timer, which keeps it apart from
    ''' System.Timers.Timer, whose namespace this file imports. A Forms timer raises Tick on the UI
    ''' thread, so its handler can update controls directly without Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown481 through NumericUpDown512 are 32 controls, and 513 to 544 and 545 to 576 are
    ''' 32 each, so the three blocks hold 96, with NumericUpDown577 declared on its own. Value is a
    ''' Decimal. The spin buttons keep it within Minimum and Maximum, but assigning an out-of-range
    ''' value in code throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents NumericUpDown481 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown482 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown483 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown484 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown485 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown486 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown487 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown488 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown489 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown490 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown491 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown492 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown493 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown494 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown495 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown496 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown497 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown498 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown499 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown500 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown501 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown502 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown503 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown504 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown505 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown506 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown507 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown508 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown509 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown510 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown511 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown512 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    ''' <summary>
    ''' This block repeats the layout of the GroupBox22 block: three labels, then runs of
    ''' NumericUpDown controls with a label between runs.
    ''' </summary>
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown513 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown514 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown515 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown516 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown517 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown518 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown519 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown520 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown521 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown522 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown523 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown524 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown525 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown526 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown527 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label294 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown528 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown529 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown530 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown531 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown532 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown533 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown534 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown535 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown536 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown537 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown538 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown539 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown540 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown541 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown542 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown543 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown544 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    ''' <summary>
    ''' The third block keeps the same pattern, ending at NumericUpDown576 and Label320 before the
    ''' standalone NumericUpDown577.
    ''' </summary>
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown545 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown546 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown547 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown548 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown549 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown550 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown551 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown552 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown553 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown554 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown555 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown556 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown557 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown558 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown559 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown560 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown561 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown562 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown563 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown564 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown565 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown566 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown567 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown568 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown569 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown570 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown571 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown572 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown573 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown574 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DisableReadProtectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
