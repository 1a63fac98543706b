' Declares the controls of a configuration window as WithEvents fields, so handlers in the rest of
' the partial class can attach to them with Handles clauses, and it handles their cleanup. The
' constructor runs InitializeComponent before anything else. Disposal first releases the
' designer's component container when it exists and then hands off to the base Form, which
' disposes the window and its child controls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fmConfig
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These are ten numbered slots, 0 through 9, and each pairs an Attrib combo box with an
    ''' EOSText text box of the same digit. Their declaration order is mixed, so find a slot by the
    ''' digit in its name rather than by its position in this list.
    ''' </summary>
    Friend WithEvents UserFieldOutlookMap1AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap6AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap0EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap9EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap8EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap7EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap6EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap5EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap4EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap3EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap2EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap1EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap0AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap9AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap8AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap7AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PDEOSText As System.Windows.Forms.Label
    Friend WithEvents ODEOSText As System.Windows.Forms.Label
    Friend WithEvents lbeMailNames As System.Windows.Forms.ListBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TreeeMailFolderList As System.Windows.Forms.TreeView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TreeFolderList As System.Windows.Forms.TreeView
    Friend WithEvents ContactFolderNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EMailFolderNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SeekToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents TabRegister As System.Windows.Forms.TabPage
    Friend WithEvents TBMI As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TBRegCode As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TBEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TBLName As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TBFname As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblTrialDaysLeft As System.Windows.Forms.Label

    ''' <summary>
    ''' Code added to this constructor that touches any control field should come after
    ''' InitializeComponent, because WithEvents fields hold Nothing until they are assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container may be Nothing, and this check avoids a NullReferenceException in that
        ' case. When disposing is False the call comes from finalization, so managed objects such
        ' as the container are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the Form still releases its handle and child
        ' controls when the container step is skipped.
        MyBase.Dispose(disposing)
    End Sub

End Class
