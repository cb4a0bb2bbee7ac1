' Declares the form's control fields for a speech context menu, a quiet-speaking label and a run
' of numbered custom web context menus. Each custom web menu has a title item, then URL, name and
' notes text boxes, then Save and Remove commands, with separators between them. All fields are
' Friend WithEvents, so Handles clauses in other parts of this partial class can bind to them. No
' control is created here, so each field stays Nothing until something assigns it.
Option Explicit On
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports AxWMPLib

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Definitions (Variable declarations)"
    ''' <summary>
    ''' WithEvents fields move their Handles-bound handlers when reassigned: setting a new menu
    ''' detaches the handlers from the old one and attaches them to the new one.
    ''' </summary>
    Friend WithEvents ContextSpeech As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripGoWorlds As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator42 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClickEachEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblQuietSpeaking As System.Windows.Forms.Label
    ''' <summary>
    ''' The first custom web group starts here. Its title item comes next, followed by its
    ''' MenuCustom1 text boxes and commands.
    ''' </summary>
    Friend WithEvents ContextCustomWeb1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CustomWeb1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The text boxes and commands follow MenuCustom{N}URL, Name, Notes, Save and Remove, where N
    ''' matches the ContextCustomWeb number. Keep that pairing when adding or renaming.
    ''' </summary>
    Friend WithEvents MenuCustom1URL As System.Windows.Forms.ToolStripTextBox
    ''' <summary>
    ''' The separator names do not follow the group number: group 1 uses 25, 26 and 27, while group
    ''' 2 uses 1, 9 and 13. Code that locates controls by name pattern can rely only on the
    ''' MenuCustom and CustomWeb names.
    ''' </summary>
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuCustom1Name As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MenuCustom1Notes As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuCustom1Save As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuCustom1Remove As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Group 2 repeats group 1's seven-member layout. Each later group keeps the same order of
    ''' title, URL, separator, name, notes, separator, Save, separator and Remove.
    ''' </summary>
    Friend WithEvents ContextCustomWeb2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CustomWeb2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCustom2URL As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuCustom2Name As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MenuCustom2Notes As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuCustom2Save As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuCustom2Remove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextCustomWeb3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CustomWeb3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCustom3URL As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuCustom3Name As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MenuCustom3Notes As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuCustom3Save As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuCustom3Remove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextCustomWeb4 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CustomWeb4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCustom4URL As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuCustom4Name As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MenuCustom4Notes As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuCustom4Save As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuCustom4Remove As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Group 5 begins with the same title, URL and separator order as the earlier groups.
    ''' </summary>
    Friend WithEvents ContextCustomWeb5 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CustomWeb5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCustom5URL As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
#End Region

End Class
