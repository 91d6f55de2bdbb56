' Designer-side partial of the main window that declares its controls and the per-measurement
' fields the form keeps for weather values. The controls include picture boxes, text boxes,
' labels, menu items, two timers, a tray icon and a background worker. Each measurement has a
' numeric value, a string form and an Integer error counter that starts at 0. The constructor
' builds the controls through InitializeComponent, and Dispose releases the component container
' before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mainForm
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers attach to these controls through Handles clauses, so
    ''' assigning a new instance to one of these fields moves the handlers to that new control.
    ''' </summary>
    Friend WithEvents winddirStatus As System.Windows.Forms.PictureBox
    Friend WithEvents regenstatus As System.Windows.Forms.PictureBox
    Friend WithEvents Schneeval As System.Windows.Forms.TextBox
    Friend WithEvents SchneeUnitLabel As System.Windows.Forms.Label
    Friend WithEvents schneestatus As System.Windows.Forms.PictureBox
    Friend WithEvents Schneelabel As System.Windows.Forms.Label
    Friend WithEvents warnStatus As System.Windows.Forms.PictureBox
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MeldenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MainTitelLabel As System.Windows.Forms.Label
    Friend WithEvents MainOrtLabel As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ReloadProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents ReloadLabel As System.Windows.Forms.Label
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SystrayIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents ExtrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UeberToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EinstellungenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstrumentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UebersichtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TemperaturToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LuftdruckToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NiederschlagToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SonneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchneeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Windrichtvalue As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This second timer is separate from Timer1, so each can run at its own interval and be
    ''' started or stopped on its own.
    ''' </summary>
    Friend WithEvents WDtimer As System.Windows.Forms.Timer
    Friend WithEvents UnterstuetzenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A BackgroundWorker runs its DoWork handler on a thread-pool thread, so that handler must not
    ''' touch the form's controls directly.
    ''' </summary>
    Friend WithEvents WDuploadbackgroundworker As System.ComponentModel.BackgroundWorker

    ' Definitionen für Wetterstatus
    Private wetter() As String
    ''' <summary>
    ''' This is an Integer flag rather than a Boolean, with 0 as its starting value.
    ''' </summary>
    Private wetterisset As Integer = 0
    Private masseh As Integer
    ' Definitionen für Temperatur
    Private temp As Double
    Private tempStr As String
    ''' <summary>
    ''' The same triple of numeric value, string form and counter starting at 0 is repeated for each
    ''' measurement group below.
    ''' </summary>
    Private tempfehler As Integer = 0
    ' Definitionen für Luftfeuchtigkeit
    Private hum As Integer
    Private humStr As String
    Private humfehler As Integer = 0
    ' Definitionen für Luftdruck
    Private baro As Double
    Private baroStr As String
    Private barofehler As Integer = 0
    ' Definitionen für Wind
    Private wind As Double
    Private windStr As String
    Private windfehler As Integer = 0
    ' Definitionen für Böen
    Private boen As Double
    Private boenStr As String
    Private boenfehler As Integer = 0
    ' Definitionen für Windrichtung
    Private winddir As Integer
    Private winddirStr As String
    Private winddirfehler As Integer = 0
    ' Definitionen für Regen
    Private regen As Double
    Private regenStr As String
    Private regenfehler As Integer = 0
    ' Definitionen für Schnee
    Private schnee As Double
    Private schneeStr As String
    Private schneefehler As Integer = 0
    ' Definitionen für Zustand und Warnung
    Private cond As Integer
    Private condStr As String
    ''' <summary>
    ''' Unlike the other groups, the warning has only a text field and a counter, with no numeric
    ''' value.
    ''' </summary>
    Private warntext As String
    Private warnfehler As Integer = 0

    ''' <summary>
    ''' InitializeComponent must run before any control field is read, because the WithEvents fields
    ''' stay Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees that the base form's Dispose runs even if disposing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed components are
            ' left alone. The Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing through lets the base Form release its window handle and child
            ' controls in the same mode.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
