Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmStart
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list (its timers stop with the form).
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even when disposing the component container
        ' throws, so the form's own cleanup is never skipped.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects must not be touched, so the container is disposed only on an explicit
            ' Dispose; it stays Nothing if nothing was ever assigned to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Control.Dispose also disposes every child control still in the form's Controls
            ' collection, so the labels, panels and buttons declared below need no cleanup of
            ' their own.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Grid columns belong to a DataGridView's Columns collection, not to the form's Controls, and
    ''' are disposed along with that grid.
    ''' </summary>
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Every field below is WithEvents, so handlers bound with Handles clauses follow the field:
    ''' assigning a new control to it moves those handlers to the new control and detaches them from
    ''' the old one.
    ''' </summary>
    Friend WithEvents gbUnixTime As GroupBox
    Friend WithEvents btnTimeSet As Button
    Friend WithEvents Label57 As Label
    Friend WithEvents lblAnzahlSek As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents lblHexSec As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents lblPcTime As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents lblTimeLow As Label
    Friend WithEvents lblTimeHigh As Label
    Friend WithEvents btnTimeRead As Button
    Friend WithEvents Label70 As Label
    Friend WithEvents lblUnixDateTime As Label
    Friend WithEvents btnSetOutMask As Button
    ''' <summary>
    ''' The declaration order of the relay check boxes has no effect on their layout or tab order,
    ''' which come from how and where they are added to a parent control.
    ''' </summary>
    Friend WithEvents chkRelais4 As CheckBox
    Friend WithEvents chkRelais3 As CheckBox
    Friend WithEvents chkRelais2 As CheckBox
    Friend WithEvents chkRelais1 As CheckBox
    Friend WithEvents chkRelais6 As CheckBox
    Friend WithEvents chkRelais5 As CheckBox
    Friend WithEvents btnServiceReadInputs As Button
    Friend WithEvents lblRel6 As Label
    Friend WithEvents lblRel5 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents gbDeviceStatus As GroupBox
    Friend WithEvents lblDS4 As Label
    Friend WithEvents lblDS3 As Label
    Friend WithEvents lblDS2 As Label
    Friend WithEvents lblDS1 As Label
    Friend WithEvents gbInputs As GroupBox
    Friend WithEvents pnlIn5 As Panel
    Friend WithEvents pnlIn6 As Panel
    Friend WithEvents pnlIn1 As Panel
    Friend WithEvents pnlIn2 As Panel
    Friend WithEvents pnlIn3 As Panel
    Friend WithEvents pnlIn4 As Panel
    ''' <summary>
    ''' Text is always a String, and with Option Strict Off, assigning it to a number converts at
    ''' run time, so non-numeric text throws InvalidCastException at the point of use rather than
    ''' failing to compile.
    ''' </summary>
    Friend WithEvents MaskIn As TextBox
    Friend WithEvents btnTestInput As Button
    Friend WithEvents Label31 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents gbOutputs As GroupBox
    Friend WithEvents pnlOut5 As Panel
    Friend WithEvents pnlOut6 As Panel
    Friend WithEvents pnlOut1 As Panel
    Friend WithEvents pnlOut2 As Panel
    Friend WithEvents pnlOut3 As Panel
    Friend WithEvents pnlOut4 As Panel
    Friend WithEvents MaskOut As TextBox
    Friend WithEvents btnTestOutput As Button
    Friend WithEvents Label49 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents lblStatus As Label
    Friend WithEvents lblFehlercode As Label
    Friend WithEvents lblVentilIst As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents pnlLuft4 As Panel
    Friend WithEvents lblLuft4Ist As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents picLuefter4 As PictureBox
    Friend WithEvents Label67 As Label
    Friend WithEvents pnlLuft3 As Panel
    Friend WithEvents lblLuft3Ist As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents picLuefter3 As PictureBox
    Friend WithEvents Label66 As Label
    Friend WithEvents pnlLuft2 As Panel
    Friend WithEvents lblLuft2Ist As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents picLuefter2 As PictureBox
    Friend WithEvents Label61 As Label
    Friend WithEvents pnlLuft1 As Panel
    Friend WithEvents lblLuft1Ist As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents picLuefter1 As PictureBox
    Friend WithEvents Label52 As Label
    Friend WithEvents lblTemp2 As Label
    Friend WithEvents lblTemp1 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents lblDS8 As Label
    Friend WithEvents lblDS7 As Label
    Friend WithEvents lblDS6 As Label
    Friend WithEvents lblDS5 As Label
    ''' <summary>
    ''' Value is a Decimal kept within Minimum and Maximum, and setting it outside that range throws
    ''' ArgumentOutOfRangeException. With Option Strict Off, assigning it to an Integer goes through
    ''' CInt, which rounds halves to even, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Friend WithEvents udSoll1 As NumericUpDown
    Friend WithEvents udSoll4 As NumericUpDown
    Friend WithEvents udSoll3 As NumericUpDown
    Friend WithEvents udSoll2 As NumericUpDown
    Friend WithEvents btnWriteNominal As Button
    Friend WithEvents Panel8 As Panel
    Friend WithEvents udSollValve As NumericUpDown
    Friend WithEvents lblValvePos As Label
    Friend WithEvents Label71 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label73 As Label
    ''' <summary>
    ''' As WithEvents fields, the two timers raise Tick through Handles-bound handlers, and those
    ''' handlers keep firing until the timer is stopped or disposed.
    ''' </summary>
    Friend WithEvents timLogbuch As Timer
    Friend WithEvents timZyklus As Timer
    ''' <summary>
    ''' A ToolStripButton sits in a ToolStrip's Items collection rather than in the form's Controls,
    ''' so it is disposed together with the strip that owns it.
    ''' </summary>
    Friend WithEvents btnPDF As ToolStripButton
    Friend WithEvents gbError As GroupBox
    Friend WithEvents lblE8 As Label
    Friend WithEvents lblE7 As Label
    Friend WithEvents lblE6 As Label
    Friend WithEvents lblE5 As Label
    Friend WithEvents lblE4 As Label
    Friend WithEvents lblE3 As Label
    Friend WithEvents lblE2 As Label
    Friend WithEvents lblE1 As Label
    ''' <summary>
    ''' The error labels are declared from lblE8 down to lblE1, with lblE9 last. Any code that
    ''' treats them as a sequence has to name each one, because nothing here puts them into an array
    ''' or a numbered order.
    ''' </summary>
    Friend WithEvents btnErrorTest As Button
    Friend WithEvents lblE9 As Label

    ''' <summary>
    ''' This starts False, and nothing in this declaration ties it to Comm1.IsOpen. Whatever code
    ''' opens or closes the port has to keep the two in step.
    ''' </summary>
    Private comOpen As Boolean
    ''' <summary>
    ''' This holds Date.MinValue until it is assigned. A duration measured from it before then would
    ''' span the whole range from year 1 to the current time.
    ''' </summary>
    Private mStartTime As Date
    ''' <summary>
    ''' This starts at 0 until it is assigned.
    ''' </summary>
    Private mFileNr As Integer
    ''' <summary>
    ''' This starts at 0 until it is assigned, separately from mFileNr, so the two numbers can be
    ''' held open at the same time.
    ''' </summary>
    Private mLogFileNr As Integer
    ''' <summary>
    ''' This starts at 0 until it is assigned.
    ''' </summary>
    Private timeLeft As Integer
End Class
