' Declares the controls and working state of the main form through the Windows Forms designer: two
' tree views, tab pages of text boxes and panels, combo boxes, browse buttons with file and folder
' dialogs, and toolbar buttons for new, load and save. Each control is a Friend WithEvents field,
' so methods of this partial class can attach to its events with Handles clauses. The private
' fields at the end hold state that the class's methods share: string-keyed dictionaries, binding
' lists, a flag and saved text values.
Imports C3I.CodegenTools
Imports IronPython.Hosting
Imports IronPython.Runtime
Imports System.Data.SqlClient
Imports Microsoft.Scripting.Hosting
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMainApp
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the field is WithEvents, assigning a different TreeView to it detaches any
    ''' Handles-bound handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents tvwTemplateLO As System.Windows.Forms.TreeView
    Friend WithEvents btnLoadFileX As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSaveFileX As System.Windows.Forms.ToolStripButton
    Friend WithEvents tabLayout As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents SectionsPanel As System.Windows.Forms.Panel
    Friend WithEvents txtSectionDetail As System.Windows.Forms.TextBox
    Friend WithEvents txtPostSection As System.Windows.Forms.TextBox
    Friend WithEvents txtPreSection As System.Windows.Forms.TextBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The dialogs are components rather than controls, so they take no space on any tab page.
    ''' </summary>
    Friend WithEvents dlgOpenFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents dlgSaveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents pnlTableInfo As System.Windows.Forms.Panel
    Friend WithEvents txtTableName As System.Windows.Forms.TextBox
    Friend WithEvents pnlServerInfo As System.Windows.Forms.Panel
    Friend WithEvents txtServerName As System.Windows.Forms.TextBox
    Friend WithEvents tvwDatabaseLO As System.Windows.Forms.TreeView
    Friend WithEvents pnlColumnInfo As System.Windows.Forms.Panel
    Friend WithEvents pnlDatabaseInfo As System.Windows.Forms.Panel
    Friend WithEvents txtDatabaseName As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents txtOutputDirectory As System.Windows.Forms.TextBox
    Friend WithEvents txtDatabaseFile As System.Windows.Forms.TextBox
    Friend WithEvents txtTemplateFile As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnNewFileX As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtServerPassword As System.Windows.Forms.TextBox
    Friend WithEvents chkUseNTAuthentication As System.Windows.Forms.CheckBox
    Friend WithEvents txtServerUserID As System.Windows.Forms.TextBox
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtOutputFile As System.Windows.Forms.TextBox
    Friend WithEvents cboDBs As System.Windows.Forms.ComboBox
    Friend WithEvents cmdBrowseTemplateFile As System.Windows.Forms.Button
    Friend WithEvents cmdBrowseOutputFile As System.Windows.Forms.Button
    Friend WithEvents cmdBrowseOutputDirectory As System.Windows.Forms.Button
    Friend WithEvents dlgBrowseFolder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents cmdBrowseDatabaseFile As System.Windows.Forms.Button
    Friend WithEvents cboOutputLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtClassName As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtAuthorName As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Adding an existing key with Add throws ArgumentException, while assigning through the
    ''' indexer replaces the stored value.
    ''' </summary>
    Private columnDictionary As Dictionary(Of String, C3I.CodegenTools.PropertyValue)
    ''' <summary>
    ''' BindingList raises ListChanged on each add, removal or item replacement, so a control bound
    ''' to it refreshes without the list being rebuilt.
    ''' </summary>
    Private conditionArray As BindingList(Of C3I.CodegenTools.Condition)
    ''' <summary>
    ''' Until a method assigns them, the flag is False and both strings are Nothing, not empty.
    ''' </summary>
    Private isNewRow As Boolean
    Private originalValue As String
    ''' <summary>
    ''' The dictionary only refers to the controls, so removing an entry neither disposes the
    ''' control nor takes it off the form.
    ''' </summary>
    Private propertyDict As Dictionary(Of String, Control)
    Private oldValue As String
    ''' <summary>
    ''' Notifies bound controls of changes in the same way as the condition list above.
    ''' </summary>
    Private blist As BindingList(Of C3I.CodegenTools.CheckListItems)
End Class
