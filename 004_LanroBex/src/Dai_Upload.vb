Imports CrystalDecisions.CrystalReports.Engine
Imports System.Runtime.InteropServices.Marshal
Imports Microsoft.Office
Imports Excel = Microsoft.Office.Interop.Excel ' add .11 library, microsoft excell
Imports System.Data.SqlTypes
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.IO.Ports
Imports CrystalDecisions.ReportSource
Imports System.Math
Imports System.Security.Cryptography

Partial Public Class Dai_Upload
    Inherits System.Windows.Forms.Form

    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents btdownload As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btselects As System.Windows.Forms.ToolStripButton
    Friend WithEvents btcancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents txtname As System.Windows.Forms.Label
    Friend WithEvents txtip As System.Windows.Forms.Label
    Friend WithEvents txtport As System.Windows.Forms.Label
    Friend WithEvents txtnum As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents SB100BPCU1 As AxSBXPCLib.AxSBXPC
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pivileg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MGen As System.Windows.Forms.DataGridViewTextBoxColumn

    Public WriteOnly Property G8Name As String
        Set(value As String)
            G8Nameval = value
        End Set

    End Property

    Public WriteOnly Property G8IP As String
        Set(value As String)
            G8IPval = value
        End Set
    End Property


    Public WriteOnly Property G8Port As String
        Set(value As String)
            ' CInt throws on empty or non-numeric text. Fractional text is rounded to the nearest
            ' even whole number, so "2.5" gives 2 and "3.5" gives 4. The same applies to the other
            ' numeric setters.
            G8Portval = CInt(value)
        End Set
    End Property


    Public WriteOnly Property G8MacNum As String
        Set(value As String)
            G8MacNumval = CInt(value)
        End Set
    End Property

    Public WriteOnly Property G8IDSub As String
        Set(value As String)
            G8IDsubval = value
        End Set
    End Property


    Public WriteOnly Property G8MType As String
        Set(value As String)
            G8Mtypeval = CInt(value)
        End Set
    End Property


    Public WriteOnly Property G8Con As String
        Set(value As String)
            G8Conval = CInt(value)
        End Set
    End Property

    Public WriteOnly Property G8Pw As String
        Set(value As String)
            G8Pwval = CInt(value)
        End Set
    End Property


    Public WriteOnly Property G8Genaretion As String
        Set(value As String)
            G8MGen = value
        End Set
    End Property

    ' event form closing

    Private Sub Dai_Upload_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)


    End Sub
    Private Sub Dai_Upload_Load(sender As Object, e As EventArgs)
        ' This call has no Try around it, so an exception here ends the whole Load handler before
        ' any text, terminal list or employee list is filled in.
        SB100BPCU1.DotNET()

        ' set language displays

        Try
            Me.Text = m42
            RadioButton1.Text = m55
            CheckBox2.Text = m203
            btselects.Text = m118
            btcancel.Text = m119
            btdownload.Text = m42
            Me.Text = m42
            TabControl1.TabPages(0).Text = m81
            TabControl2.TabPages(0).Text = m82
            DataGridView2.Columns(0).HeaderText = m249
            CheckBox3.Text = m302
            RadioButton1.Text = m303
            RadioButton2.Text = m304
            RadioButton3.Text = m305
            CheckBox2.Text = m203
            GroupBox1.Text = m19
        Catch ex As Exception

        End Try
        Try
            MachineAll()
        Catch ex As Exception

        End Try
        Try
            ' The log entry uses the form caption, so it stays after the caption is set from m42;
            ' moving it earlier would log the designer caption instead.
            Call clsConn.InsertSystemLog(My.Settings.USerNameLogin, Text, USerBagLogin)

        Catch ex As Exception

        End Try
        Try
            Call callvalIP()
        Catch ex As Exception

        End Try

        Try

            ' These lines need at least four columns in DataGridView1; if an index is out of
            ' range, the remaining header and width lines in this block are skipped.
            DataGridView1.Columns(1).HeaderText = m224

            DataGridView1.Columns(2).HeaderText = m203

            DataGridView1.Columns(3).HeaderText = m212

            DataGridView1.Columns(1).Width = 80

            DataGridView1.Columns(2).Width = 100

        Catch ex As Exception
        End Try
        Try

            CallEmployee()
        Catch ex As Exception

        End Try

    End Sub


    ' set value to datagrid
    Private Sub _ViewRealtime(ByVal b As Boolean, ByVal text1 As String, ByVal text2 As String,
                                   ByVal text3 As String, ByVal text4 As String,
                                   ByVal text5 As String, ByVal text6 As String, ByVal text7 As String, ByVal obj1 As DataGridView)
        ' Me.Invoke blocks the worker thread until the row has been added on the UI thread. The
        ' array must list the arguments in the same order as this method's parameters.
        If obj1.InvokeRequired Then

            Dim b1 As New _SetGridCallback(AddressOf _ViewRealtime)
            Me.Invoke(b1, New Object() {b, text1, text2, text3, text4, text5, text6, text7, obj1})
        Else
            Try

                ' The row always starts with the first cell checked, whatever b holds. text1 to
                ' text7 fill the next seven cells in column order, so the grid's columns must
                ' follow that order.
                obj1.Rows.Add(True, text1, text2, text3, text4, text5, text6, text7)
            Catch ex As Exception

            End Try
        End If
    End Sub


    'Panel waiting for processing
    Private Sub SetPanelvisible(ByVal text As Boolean, ByVal obj As Panel)
        Try
            ' If the form is closing or its handle is gone, Invoke throws, and the Catch below
            ' swallows it. A worker thread can therefore call this after the form has closed
            ' without crashing, but the panel change is lost.
            If obj.InvokeRequired Then

                Dim d As New Panelvisible(AddressOf SetPanelvisible)
                Me.Invoke(d, New Object() {text, obj})
            Else
                obj.Visible = text


            End If


        Catch ex As Exception

        End Try

    End Sub

    Private Sub SetTreeviewEnable(ByVal text As Boolean, ByVal obj As TreeView)
        Try
            ' This follows the same pattern as SetPanelvisible: it is marshalled to the UI thread,
            ' blocks the caller until done, and swallows errors silently.
            If obj.InvokeRequired Then

                Dim d As New TreeviewEnable(AddressOf SetTreeviewEnable)
                Me.Invoke(d, New Object() {text, obj})
            Else
                obj.Enabled = text


            End If

        Catch ex As Exception

        End Try

    End Sub


    Private Sub SetDatagridviewEnable(ByVal text As Boolean, ByVal obj As DataGridView)
        Try
            If obj.InvokeRequired Then

                Dim d As New _GridViewEnable(AddressOf SetDatagridviewEnable)
                Me.Invoke(d, New Object() {text, obj})
            Else
                obj.Enabled = text


            End If
        Catch ex As Exception

        End Try

    End Sub

End Class
