' Declares the controls and state for the main window of a bot launcher and profile editor, and
' handles how that window is built and torn down. The constructor creates the controls through
' InitializeComponent. Each control field is declared WithEvents, so handler methods can bind to
' its events. State fields hold the selected profile index, edit flags, a path, a profile list,
' and a configuration array with its count. Dispose frees the designer's component container
' before the base form cleans itself up.
Imports Microsoft.Win32
Imports System

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Methods with a Handles clause attach to a WithEvents field's events whenever the field is
    ''' assigned, and Friend lets the rest of the assembly reach these controls.
    ''' </summary>
    Friend WithEvents disp_health As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents sentry_kpm As System.Windows.Forms.TextBox
    Friend WithEvents voice_commands As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents max_bots As System.Windows.Forms.TextBox
    Friend WithEvents min_bots As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents profileidmax As System.Windows.Forms.TextBox
    Friend WithEvents bprev As System.Windows.Forms.Button
    Friend WithEvents bnext As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents pmodel As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents padd As System.Windows.Forms.Button
    Friend WithEvents bremove As System.Windows.Forms.Button
    Friend WithEvents pclass As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents lver As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents aimsmoothing As System.Windows.Forms.CheckBox
    Friend WithEvents avoid_strength As System.Windows.Forms.TextBox
    Friend WithEvents avoid_radius As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents defendrate As System.Windows.Forms.TrackBar
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents extravalue As System.Windows.Forms.TextBox
    Friend WithEvents extraname As System.Windows.Forms.TextBox
    Friend WithEvents addextra As System.Windows.Forms.Button
    Friend WithEvents extralist As System.Windows.Forms.ListBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents changeextra As System.Windows.Forms.Button
    Friend WithEvents removeextra As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents rcbot_anglespeed As System.Windows.Forms.TrackBar
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents rcbot_skill As System.Windows.Forms.TrackBar
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents CustomLoadouts As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog

    ''' <summary>
    ''' These are four distinct codes, one for each control kind declared above: check box 0, text
    ''' box 1, track bar 2 and combo box 3. They must stay distinct so that each code names exactly
    ''' one kind.
    ''' </summary>
    Private Const OBJ_CHECK As Integer = 0
    Private Const OBJ_TEXT As Integer = 1
    Private Const OBJ_TRACK As Integer = 2
    Private Const OBJ_COMBO As Integer = 3
    Private Const HOME_FOLDER As Boolean = True
    Private Const ver As String = "RCBot2 Launcher v1.0"
    ''' <summary>
    ''' This holds a single double-quote character built from the escaped literal, though it is
    ''' typed as Object.
    ''' </summary>
    Dim quote As Object = New String("""")
    ''' <summary>
    ''' The selected profile index starts at zero, and both Boolean edit flags below start False by
    ''' default.
    ''' </summary>
    Dim currentprofile As Integer = 0
    Dim profilesedited As Boolean

    Dim rcbot2_path As String

    ''' <summary>
    ''' The array has eleven entries, and each position holds one less than its own index: index 0
    ''' gives -1, index 3 gives 2 and index 10 gives 9.
    ''' </summary>
    Dim gClassArray() As Integer = {-1, 0, 1, 2, 3, 4, 5, 6, 7, 8, 9}
    Dim profileedited As Boolean

    Dim botprofilelist As profilelist
    ''' <summary>
    ''' The config array stays Nothing until it is assigned, and num_configs starts at zero.
    ''' </summary>
    Dim config() As configuration
    Dim num_configs As Integer = 0
    Dim steamfolder_filename As String

    ''' <summary>
    ''' The controls exist only after InitializeComponent has run, so no control field can be used
    ''' before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's disposal still runs if disposing the
        ' components throws.
        Try
            ' Components are freed only on an explicit Dispose call (disposing True), never from
            ' the finalizer. They are also freed only if the container was created, because the
            ' field stays Nothing otherwise.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
