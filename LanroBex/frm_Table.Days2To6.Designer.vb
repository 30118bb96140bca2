Imports System.Data.SqlClient
Imports System.Math
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Partial Class frm_Table
    Inherits System.Windows.Forms.Form

    Friend WithEvents aftertxtstop2 As System.Windows.Forms.Label
    Friend WithEvents aftertxtstart2 As System.Windows.Forms.Label
    Friend WithEvents afterOTcheck2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents beforNoMust2 As System.Windows.Forms.RadioButton
    Friend WithEvents beforMust2 As System.Windows.Forms.RadioButton
    Friend WithEvents befortxtstop2 As System.Windows.Forms.Label
    Friend WithEvents befortxtstart2 As System.Windows.Forms.Label
    Friend WithEvents beforOTcheck2 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents T3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bTcancel3 As System.Windows.Forms.Button
    Friend WithEvents bTok3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents afterNoMust3 As System.Windows.Forms.RadioButton
    Friend WithEvents afterMust3 As System.Windows.Forms.RadioButton
    Friend WithEvents aftertxtstop3 As System.Windows.Forms.Label
    Friend WithEvents aftertxtstart3 As System.Windows.Forms.Label
    Friend WithEvents afterOTcheck3 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents beforNoMust3 As System.Windows.Forms.RadioButton
    Friend WithEvents beforMust3 As System.Windows.Forms.RadioButton
    Friend WithEvents befortxtstop3 As System.Windows.Forms.Label
    Friend WithEvents befortxtstart3 As System.Windows.Forms.Label
    Friend WithEvents beforOTcheck3 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents T4 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bTcancel4 As System.Windows.Forms.Button
    Friend WithEvents bTok4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents afterNoMust4 As System.Windows.Forms.RadioButton
    Friend WithEvents afterMust4 As System.Windows.Forms.RadioButton
    Friend WithEvents aftertxtstop4 As System.Windows.Forms.Label
    Friend WithEvents aftertxtstart4 As System.Windows.Forms.Label
    Friend WithEvents afterOTcheck4 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents beforNoMust4 As System.Windows.Forms.RadioButton
    Friend WithEvents beforMust4 As System.Windows.Forms.RadioButton
    Friend WithEvents befortxtstop4 As System.Windows.Forms.Label
    Friend WithEvents befortxtstart4 As System.Windows.Forms.Label
    Friend WithEvents beforOTcheck4 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents T5 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bTcancel5 As System.Windows.Forms.Button
    Friend WithEvents bTok5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents afterNoMust5 As System.Windows.Forms.RadioButton
    Friend WithEvents afterMust5 As System.Windows.Forms.RadioButton
    Friend WithEvents aftertxtstop5 As System.Windows.Forms.Label
    Friend WithEvents aftertxtstart5 As System.Windows.Forms.Label
    Friend WithEvents afterOTcheck5 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents beforNoMust5 As System.Windows.Forms.RadioButton
    Friend WithEvents beforMust5 As System.Windows.Forms.RadioButton
    Friend WithEvents befortxtstop5 As System.Windows.Forms.Label
    Friend WithEvents befortxtstart5 As System.Windows.Forms.Label
    Friend WithEvents beforOTcheck5 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents T6 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bTcancel6 As System.Windows.Forms.Button
    Friend WithEvents bTok6 As System.Windows.Forms.Button
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents afterNoMust6 As System.Windows.Forms.RadioButton

End Class
