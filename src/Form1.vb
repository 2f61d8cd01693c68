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
    ''' Field initializers run before the body of New, so this reader is built before
    ''' InitializeComponent and before any control exists. The path is the Windows system folder
    ''' joined with a fixed file name.
    ''' </summary>
    Private Sysini As New workIni.IniReader(Environment.GetFolderPath(Environment.SpecialFolder.System) & "\" & "myGold.ini")
    ''' <summary>
    ''' DirectoryPath has no trailing separator, hence the explicit backslash. Here "+" joins two
    ''' Strings, so it acts like "&amp;".
    ''' </summary>
    Private ini As New workIni.IniReader(My.Application.Info.DirectoryPath + "\set.ini")
    ''' <summary>
    ''' The value 7 is set per form instance and is not read from either ini file here.
    ''' </summary>
    Private actPokusůZkývá As Integer = 7
    ''' <summary>
    ''' This is held as text, so any ordering compares it character by character, and "4.10" sorts
    ''' before "4.9".
    ''' </summary>
    Dim pcverze As String = "4.0"
    Dim oznaceniprogramu As String = "6440"
    ''' <summary>
    ''' Every new Form1 starts as False. Nothing in the field initializers reads the stored state.
    ''' </summary>
    Dim aktivováno As Boolean = False
    ''' <summary>
    ''' This stays Nothing until assigned. Taskbar jump lists exist only on Windows 7 and later.
    ''' </summary>
    Dim MYjumplist As Microsoft.WindowsAPICodePack.Taskbar.JumpList
    ''' <summary>
    ''' Starts as an empty String rather than Nothing, so String members can be called on it without
    ''' a null check.
    ''' </summary>
    Dim CommandInputArg As String = ""
    ''' <summary>
    ''' This stays Nothing until a DriveInfo is assigned. Reading size properties of a drive that is
    ''' not ready throws IOException.
    ''' </summary>
    Dim drive As System.IO.DriveInfo
    ''' <summary>
    ''' This resets to False with each new form instance.
    ''' </summary>
    Dim dnešníScann As Boolean = False
    ''' <summary>
    ''' VB declares arrays by upper bound, so this holds two Integers, at indices 0 and 1, both
    ''' starting at 0.
    ''' </summary>
    Dim statistik(1) As Integer

    ''' <summary>
    ''' Controls declared above stay Nothing until InitializeComponent runs, so no control may be
    ''' touched before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base Dispose always runs, even if disposing the container
        ' throws. The base call releases the window handle.
        Try
            ' components stays Nothing when the designer added nothing that needs the container.
            ' Managed objects are released only when disposing is True, not when called from a
            ' finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
