' Holds the main form's fixed Russian captions and labels, its font styles and its time counters,
' and declares the form's controls as WithEvents fields. The constructor builds those controls
' through InitializeComponent. Dispose releases the designer's component container and then hands
' over to the base form. The constants, counters and controls are the state the form's members
' share.
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Константы"

    ' URL
    Private Const TALTADOR_PROGS As String = "http://www.progs.example/progs.htm"

    ' Фиксированный текст
    Private Const CMD_START As String = "&Начать"
    ''' <summary>
    ''' An ampersand before a letter makes that letter the keyboard access key (Alt+letter) when the
    ''' text is shown on a button or menu item.
    ''' </summary>
    Private Const CMD_CONTINUE As String = "&Продолжить"
    Private Const CMD_STOP As String = "&Остановить"
    Private Const BASIC_TIME As String = "Основное время"
    Private Const OVER_TIME As String = "Дополнительное время"
    Private Const WAITING_TIME As String = "Время ожидания"
    Private Const TO_ACTION_TIME As String = "До первого технического действия"
    ''' <summary>
    ''' WAITING_L and WAITING_R read the same but put the ampersand before different letters, so two
    ''' controls showing them get distinct access keys instead of clashing.
    ''' </summary>
    Private Const WAITING_L As String = "Ож&идание спортсмена"
    Private Const WAITING_R As String = "Ожид&ание спортсмена"
    Private Const START_TIME_RECKONING As String = "Начать отсчет времени Ctrl+Space"
    Private Const STOP_TIME_RECKONING As String = "Остановить отсчет времени  Ctrl+Space"
    Private Const CONTINUE_TIME_RECKONING As String = "Продолжить отсчет времени  Ctrl+Space"
    Private Const EM_DASH As String = "—"   ' примечание: "—" — длинное тире

    Private Const VETERANS As String = "ветераны"
    Private Const BOYS As String = "Мальчики"
    Private Const MANS As String = "Мужчины"
    Private Const GIRLS As String = "Девочки"
    Private Const WOMENS As String = "Женщины"
    Private Const YEARS As String = "лет"
    ''' <summary>
    ''' S_DO_S and S_SV_S carry their own leading and trailing spaces, so they can be joined
    ''' straight between a number and the next word without adding padding.
    ''' </summary>
    Private Const S_DO_S As String = " до "
    Private Const S_SV_S As String = " св. "
    Private Const WEIGHT As String = "весом"
    Private Const S_KG As String = " кг"
    Private Const THIRTY_SECONDS As String = "30 секунд"
    Private Const ZERO As String = "0"
    Private Const ZERO2 As String = "00"
    Private Const COLON As String = " : "

    Private Const MASK_L As String = "*L*"
    Private Const MASK_R As String = "*R*"

    ' Шрифты
    Private Const FONT_BOLD As Drawing.FontStyle = FontStyle.Bold
    Private Const FONT_REGULAR As Drawing.FontStyle = FontStyle.Regular

#End Region

    ''' <summary>
    ''' msText starts as an empty string rather than Nothing, so it can be joined or compared before
    ''' its first assignment.
    ''' </summary>
    Private msText As String = ""
    Private miSeconds As Integer = 0
    ''' <summary>
    ''' The waiting counts for the two sides are separate fields, so one side's count never changes
    ''' the other's.
    ''' </summary>
    Private miWaitingSecondsL As Integer = 0
    Private miWaitingSecondsR As Integer = 0

    ''' <summary>
    ''' InitializeComponent must run first; until it does, every control field below is Nothing.
    ''' </summary>
    Sub New()
        ' The Me.InitializeComponent call is required for Windows Forms designer support.
        Me.InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when no designer component needed a container, so the check
        ' avoids a null call. Managed parts are released only when disposing is True, meaning
        ' Dispose was called explicitly rather than by the finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own handle and child controls are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these fields, and assigning a new control to a
    ''' field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents chkWarningR1 As System.Windows.Forms.CheckBox
    Friend WithEvents btnResetWarnings As System.Windows.Forms.Button
    Friend WithEvents chkTatamiR As System.Windows.Forms.CheckBox
    Friend WithEvents chkTatamiL As System.Windows.Forms.CheckBox
    Friend WithEvents lblYears As System.Windows.Forms.Label
    Friend WithEvents ShortcutKeys As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuPlusMinus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuL1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuL2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuL3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuL4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuL5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuL6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuR1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuR2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuR3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuR4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuR5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuR6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartStopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuStartStop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEnd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblHistoryL As System.Windows.Forms.Label
    Friend WithEvents lblHistoryR As System.Windows.Forms.Label
    Friend WithEvents btnResetHistory As System.Windows.Forms.Button
    Friend WithEvents gbReset As System.Windows.Forms.GroupBox
    Friend WithEvents btnR3 As System.Windows.Forms.Button
    Friend WithEvents btnL3 As System.Windows.Forms.Button
    Friend WithEvents mnuL7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuR7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ilIcon48 As System.Windows.Forms.ImageList
    Friend WithEvents btnForeColorT As System.Windows.Forms.Button
    Friend WithEvents btnBackColorT As System.Windows.Forms.Button

End Class
