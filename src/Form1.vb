Imports System.IO
Imports DevExpress.XtraTab
Imports System.ComponentModel
Imports System.Collections.Generic
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports System.Runtime.InteropServices
Imports System.Threading


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Designer-created controls are declared WithEvents so that methods in the class can attach to
    ''' their events with Handles clauses. InitializeComponent creates, sizes and places them.
    ''' </summary>
    Friend WithEvents cbNeidentifikovanéJednotky As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lbDatumScannu As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonLabel50 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel48 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup13 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonComboBox5 As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonLabel51 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel52 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton5 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel53 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton6 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton7 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cbKontrola As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonLabel54 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup14 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton8 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel57 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel58 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ProgressBarControl5 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblStatPreLast As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblStatLast As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel56 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel55 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblStatUsedSum As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel59 As ComponentFactory.Krypton.Toolkit.KryptonLabel

    ''' <summary>
    ''' Both INI paths are built once, when the form instance is constructed. Sysini points at
    ''' myGold.ini in the Windows system folder returned by Environment.GetFolderPath, not beside
    ''' the program, so access to it can depend on the rights granted for that folder.
    ''' </summary>
    Private Sysini As New workIni.IniReader(Environment.GetFolderPath(Environment.SpecialFolder.System) & "\" & "myGold.ini")
    ''' <summary>
    ''' set.ini is looked up in the directory the application runs from, joined to it with a literal
    ''' backslash.
    ''' </summary>
    Private ini As New workIni.IniReader(My.Application.Info.DirectoryPath + "\set.ini")
    ''' <summary>
    ''' Starts at 7 for each new form instance.
    ''' </summary>
    Private actPokusůZkývá As Integer = 7
    Dim pcverze As String = "4.0"
    Dim oznaceniprogramu As String = "6440"
    Dim aktivováno As Boolean = False
    ''' <summary>
    ''' The taskbar jump list object stays Nothing until it is assigned.
    ''' </summary>
    Dim MYjumplist As Microsoft.WindowsAPICodePack.Taskbar.JumpList
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so string comparisons and concatenation on it
    ''' work before any value is stored.
    ''' </summary>
    Dim CommandInputArg As String = ""
    Dim drive As System.IO.DriveInfo
    Dim dnešníScann As Boolean = False
    ''' <summary>
    ''' In VB the number is the upper bound, so this array holds two Integers at indices 0 and 1,
    ''' both starting at 0.
    ''' </summary>
    Dim statistik(1) As Integer

    ''' <summary>
    ''' The field initializers above, including both IniReader instances, run before
    ''' InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base KryptonForm disposal still runs if disposing the
        ' component container throws.
        Try
            ' components stays Nothing when the designer added no components to it. The disposing
            ' flag limits managed cleanup to explicit Dispose calls, not finalizer calls.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
