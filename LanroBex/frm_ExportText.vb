' Lets the user send one of three grids to a Dai_exporttxt dialog, which opens modally with the
' chosen grid set as its dgview. The btsaveto handler picks the grid from the selected tab, while
' btsendto always passes DataGridView1. Button1, Button2 and btcancel only set the rset flag to
' True.
Imports System.Data.OleDb
Imports System.Data.Odbc

Partial Public Class frm_ExportText
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button1, Button2 and btcancel set this to True, and none of the handlers here ever sets it
    ''' back to False.
    ''' </summary>
    Private rset As Boolean

    ''' <summary>
    ''' The selected index of this tab control decides which grid btsaveto passes to the dialog.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' These delegate types each pair a value with the control it applies to, such as a Boolean
    ''' with a Button or a DataTable with a DataGridView.
    ''' </summary>
    Public Delegate Sub ButtonEnable(ByVal text As Boolean, ByVal obj As System.Windows.Forms.Button)
    Private Delegate Sub DelUpdateProgressBar(ByVal Value As Integer, ByVal Max As Integer)
    Public Delegate Sub GroupboxEnable(ByVal text As Boolean, ByVal obj As System.Windows.Forms.GroupBox)
    Private Delegate Sub MyDataDelegate(ByVal badgenumber As Integer, ByVal name As String)
    Public Delegate Sub Panelvisible(ByVal text As Boolean, ByVal obj As System.Windows.Forms.Panel)
    Public Delegate Sub ProgressEnable(ByVal text As Boolean, ByVal obj As System.Windows.Forms.ProgressBar)
    Public Delegate Sub SetGridCallbackRealtime(ByVal text1 As System.Data.DataTable, ByVal obj1 As System.Windows.Forms.DataGridView)
    Public Delegate Sub SetGridCallbackRealtime1(ByVal text1 As String, ByVal text2 As String, ByVal text3 As String, ByVal text4 As String, ByVal text5 As String, ByVal text6 As String, ByVal obj1 As System.Windows.Forms.DataGridView)
    Public Delegate Sub SetGridCallbackRealtime2(ByVal text1 As String, ByVal text2 As String, ByVal text3 As String, ByVal text4 As String, ByVal text5 As String, ByVal text6 As String, ByVal text7 As String, ByVal obj1 As System.Windows.Forms.DataGridView)
    Public Delegate Sub SetGridCallbackRealtime3(ByVal text1 As String, ByVal text2 As String, ByVal text3 As String, ByVal text4 As String, ByVal text5 As String, ByVal text6 As String, ByVal text7 As String, ByVal text8 As String, ByVal obj1 As System.Windows.Forms.DataGridView)
    Public Delegate Sub SetLabelCallback(ByVal text As String, ByVal obj As System.Windows.Forms.Label)
    Public Delegate Sub SetTextCallback(ByVal text As String, ByVal obj As System.Windows.Forms.TextBox)

    Private Sub btsaveto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btsaveto.Click
        ' Each tab index maps to a grid: 0 to DataGridView1, 1 to DataGridView2 and 2 to
        ' DataGridView5. For example, with the third tab selected the dialog receives
        ' DataGridView5. Any other index, including -1 when no tab is selected, opens no dialog.
        Select Case Me.TabControl1.SelectedIndex
            Case 0
                ' Any exception raised while creating or showing the dialog is caught and
                ' discarded, so the user sees no message.
                Try
                    Dim f As New Dai_exporttxt
                    f.dgview = Me.DataGridView1
                    f.ShowDialog()

                Catch ex As Exception
                End Try

            Case 1
                Try
                    Dim f As New Dai_exporttxt
                    f.dgview = Me.DataGridView2
                    f.ShowDialog()

                Catch ex As Exception
                End Try
            Case 2
                Try
                    Dim f As New Dai_exporttxt
                    f.dgview = Me.DataGridView5
                    f.ShowDialog()

                Catch ex As Exception
                End Try
        End Select
    End Sub

    ''' <summary>
    ''' Unlike btsaveto, this ignores the selected tab and always passes DataGridView1, and it does
    ''' not catch exceptions.
    ''' </summary>
    Private Sub btsendto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btsendto.Click
        Dim f As New Dai_exporttxt
        f.dgview = Me.DataGridView1
        f.ShowDialog()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.rset = True
        Catch exception1 As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Cancel does not close the form. Like Button1 and Button2, it only sets rset.
    ''' </summary>
    Private Sub btcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btcancel.Click
        Try
            Me.rset = True
        Catch exception1 As Exception
        End Try
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.rset = True
        Catch exception1 As Exception

        End Try
    End Sub

End Class
