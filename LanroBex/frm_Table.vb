' Declares the controls and one field for a Windows Forms window whose layout code sits in the
' designer-generated part of this partial class. The window holds a toolbar, a split container,
' tabbed data grids with OK and cancel buttons, and grouped radio buttons, checkboxes and labels.
' Importing System.Drawing.Color lets its shared members, such as named colours, be written
' without the Color prefix.
Imports System.Drawing.Color
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_Table
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is Friend WithEvents, so other code in the assembly can reach it and
    ''' handlers elsewhere in this partial class can attach with Handles clauses. Assigning a new
    ''' instance to such a field moves those handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents btadd As System.Windows.Forms.ToolStripButton
    Friend WithEvents btedit As System.Windows.Forms.ToolStripButton
    Friend WithEvents btdelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A BindingSource tracks the current item of the list it wraps and passes change notifications
    ''' on to any controls bound to it.
    ''' </summary>
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btaddTable As System.Windows.Forms.ToolStripButton
    Friend WithEvents btallShift As System.Windows.Forms.ToolStripButton
    Friend WithEvents iddp1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents listAuthors As System.Windows.Forms.ListView
    ''' <summary>
    ''' An ImageList stores all its images at one shared ImageSize, so each bitmap added to it is
    ''' scaled to that size.
    ''' </summary>
    Friend WithEvents imagesLarge As System.Windows.Forms.ImageList
    ''' <summary>
    ''' A ContextMenuStrip opens on right-click only for controls whose ContextMenuStrip property
    ''' refers to it.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btedistcontip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tab3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents bTcancel1 As System.Windows.Forms.Button
    Friend WithEvents bTok1 As System.Windows.Forms.Button
    ''' <summary>
    ''' DataGridViewTextBoxColumn cells show and edit their values as text, so any non-text value is
    ''' formatted for display and parsed back when an edit is committed.
    ''' </summary>
    Friend WithEvents T1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' With AutoCheck on, checking a RadioButton unchecks the other radio buttons in the same
    ''' parent container. So each must/no-must pair acts as a single choice only if both buttons
    ''' share a parent.
    ''' </summary>
    Friend WithEvents afterNoMust1 As System.Windows.Forms.RadioButton
    Friend WithEvents afterMust1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Labels show text but take no typing, so any start or stop value shown here must be set from
    ''' code.
    ''' </summary>
    Friend WithEvents aftertxtstop1 As System.Windows.Forms.Label
    Friend WithEvents aftertxtstart1 As System.Windows.Forms.Label
    Friend WithEvents afterOTcheck1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents beforNoMust1 As System.Windows.Forms.RadioButton
    Friend WithEvents beforMust1 As System.Windows.Forms.RadioButton
    Friend WithEvents befortxtstop1 As System.Windows.Forms.Label
    Friend WithEvents befortxtstart1 As System.Windows.Forms.Label
    Friend WithEvents beforOTcheck1 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents T2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bTcancel2 As System.Windows.Forms.Button
    Friend WithEvents bTok2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents afterNoMust2 As System.Windows.Forms.RadioButton
    Friend WithEvents afterMust2 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Stays Nothing until an array is assigned, so reading its Length or an element before then
    ''' throws a NullReferenceException.
    ''' </summary>
    Private colorArray As Color()

End Class
