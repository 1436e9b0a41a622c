' A designer-side partial form class built on the DotNetBar Office2007Form, holding the control
' fields, a constructor that builds them through InitializeComponent, and Dispose cleanup of the
' components container. The WithEvents declarations let any Handles clauses in the class bind to
' these controls' events. It also declares a Kernel32 entry point for setting a process's
' working-set bounds, plus a fixed height constant and a mutable width field.
Imports System.Diagnostics
Imports System.Runtime
Imports Microsoft.VisualBasic.ApplicationServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Radio
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Declare binds this straight to the Windows export, so calling it needs no wrapper. The Int32
    ''' return follows the Win32 pattern where zero means the call failed.
    ''' </summary>
    Public Declare Function SetProcessWorkingSetSize Lib "Kernel32.dll" (ByVal process As IntPtr, ByVal minimumWorkingSetSize As Int32, ByVal maximumWorkingSetSize As Int32) As Int32
    Const Panel2Height As Integer = 542
    ''' <summary>
    ''' Starts at 778 and, unlike the constant above, can be reassigned at run time.
    ''' </summary>
    Dim PrevFormWidth As Integer = 778

    ''' <summary>
    ''' InitializeComponent has to run first, because it creates every control field below. Code
    ''' that touches a control before this line would find Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form releases its own resources even if disposing the
        ' container throws.
        Try
            ' The container is cleaned up only on an explicit Dispose. When disposing is False the
            ' call comes from finalization, where managed objects must not be touched. The
            ' container stays Nothing when no component needs one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one of them moves any
    ''' Handles-bound handlers to that new instance. Friend access lets other code in the same
    ''' assembly reach the controls.
    ''' </summary>
    Friend WithEvents FmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A1RadioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MasonDixonGeneration80sToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KinkClassXToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtlanticSoundFactoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COUNTRY108ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AMPEDFMCOUNTRYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActiveRadioUSToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioJazzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KCSMJazz91ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThePenthouseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ENERGYFMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaXdanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TonikRadioIrelandToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CLASSICAL102ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlueFMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClassicalMusicArchivesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ElvisPresleyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TheBeatlesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZenRadioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MozartForeverToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChristmasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XFMLondonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SwitchToMiniModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents VisualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Visual1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Visual2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Visual3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Visual4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoVisualsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
