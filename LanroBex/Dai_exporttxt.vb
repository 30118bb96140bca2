Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

Partial Public Class Dai_exporttxt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the export path. partExport overwrites it whenever the format choice changes, so any
    ''' folder typed here is lost on the next format switch.
    ''' </summary>
    Friend WithEvents Txtdir As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Receives the selected fields. Export_advance and each restore branch clear it before
    ''' refilling, so it never keeps entries from an earlier fill.
    ''' </summary>
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Holds the available fields: the grid's column headers from Export_advance, or a saved list
    ''' restored by _ReadConfig.
    ''' </summary>
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents txtChboxback As System.Windows.Forms.CheckBox
    Friend WithEvents txtaciiback As System.Windows.Forms.TextBox
    Friend WithEvents txtChboxfont As System.Windows.Forms.CheckBox
    Friend WithEvents txtaciifont As System.Windows.Forms.TextBox
    Friend WithEvents txtsingle As System.Windows.Forms.RadioButton
    Friend WithEvents txtRdascii As System.Windows.Forms.RadioButton
    Friend WithEvents txtChboxmidle As System.Windows.Forms.CheckBox
    Friend WithEvents txtaciimidle As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents comboBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Name of the binary settings file, resolved against Application.StartupPath when read. If it
    ''' names no existing file, _ReadConfig takes the default branch.
    ''' </summary>
    Dim FileName As String
    ''' <summary>
    ''' Settings object filled by deserialization. If the read fails it keeps its earlier value, and
    ''' while that is Nothing every field access in _ReadConfig throws and falls to its Catch
    ''' default.
    ''' </summary>
    Dim TestLoan As Loan
    ''' <summary>
    ''' Chooses which pair of saved field lists _ReadConfig restores. 0 takes _listR1/_listR2, 1
    ''' takes _listF1/_listF2, 2 takes _listL1/_listL2, and any other value lists the grid's columns
    ''' instead.
    ''' </summary>
    Dim _td As Integer

    ''' <summary>
    ''' The grid whose columns the dialog offers as fields; its callers set it before ShowDialog.
    ''' </summary>
    Public Property dgview As System.Windows.Forms.DataGridView

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Restoring settings here can call Export_advance, which reads dgview. The grid must therefore
    ''' be assigned before the form loads; otherwise the column listing throws and is swallowed,
    ''' leaving both lists empty.
    ''' </summary>
    Private Sub Dai_exporttxt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        _ReadConfig()
    End Sub

    ''' <summary>
    ''' Fires for the button being unchecked as well as the one being checked, so a single format
    ''' switch can run partExport twice. Checking these buttons from code in _ReadConfig also fires
    ''' it, saving settings during load.
    ''' </summary>
    Private Sub RadioButton_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged
        partExport()
    End Sub

    ''' <summary>
    ''' Splits a path at its backslashes and joins the parts again with one backslash each.
    ''' </summary>
    Public Function SplitText(ByVal text As String) As String
        ' Empty segments, including leading and trailing ones, are dropped. For example,
        ' "C:\App\\OutputData.txt" becomes "C:\App\OutputData.txt", and a path starting with "\\"
        ' loses those backslashes.
        Return String.Join("\", text.Split(New Char() {"\"c}, StringSplitOptions.RemoveEmptyEntries))
    End Function

    ''' <summary>
    ''' Lists the columns of the handed grid as the fields to choose from.
    ''' </summary>
    Public Sub Export_advance()
        ' Both lists are emptied so that no saved selection survives; after this, every grid
        ' column is offered and none is selected.
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        ' Uses HeaderText, not the column Name, so the entries match what the user sees. A Nothing
        ' dgview throws here, and every caller in this class catches it.
        For Each col As System.Windows.Forms.DataGridViewColumn In dgview.Columns
            ListBox1.Items.Add(col.HeaderText)
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the default output path from the chosen format and stores it in My.Settings.strex.
    ''' The path is always OutputData plus an extension in the application's folder, never a folder
    ''' the user chose.
    ''' </summary>
    Public Sub partExport()
        Try
            ' Guarantees a format: with none checked, RadioButton1 is checked. Because that raises
            ' CheckedChanged, partExport runs again inside this call; the inner run sets the .txt
            ' path, and this run then repeats the same assignment.
            If Not RadioButton1.Checked And Not RadioButton2.Checked And Not RadioButton3.Checked And Not RadioButton4.Checked Then
                RadioButton1.Checked = True
            End If
            ' The four blocks are independent Ifs, not ElseIf, so if more than one button were
            ' checked the later block would win. Each maps to one extension: 1 to .txt, 2 to .xls,
            ' 3 to .doc and 4 to .csv.
            If RadioButton1.Checked Then
                Try
                    ' With a StartupPath of "C:\App", this yields "C:\App\OutputData.txt".
                    ' SplitText collapses the double backslash that would appear if StartupPath
                    ' already ended in one.
                    My.Settings.strex = SplitText(Application.StartupPath & "\OutputData.txt")
                    ' Saved immediately, so the path persists even if the dialog is cancelled
                    ' afterwards.
                    My.Settings.Save()
                    Txtdir.Text = My.Settings.strex

                Catch ex As Exception
                End Try

            End If
            If RadioButton2.Checked Then
                Try
                    My.Settings.strex = SplitText(Application.StartupPath & "\OutputData.xls")
                    My.Settings.Save()
                    Txtdir.Text = My.Settings.strex
                Catch ex As Exception
                End Try

            End If
            If RadioButton3.Checked Then
                Try
                    My.Settings.strex = SplitText(Application.StartupPath & "\OutputData.doc")
                    My.Settings.Save()
                    Txtdir.Text = My.Settings.strex
                Catch ex As Exception
                End Try
            End If
            If RadioButton4.Checked Then
                Try
                    My.Settings.strex = SplitText(Application.StartupPath & "\OutputData.csv")
                    My.Settings.Save()
                    Txtdir.Text = My.Settings.strex

                Catch ex As Exception
                End Try
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fills every option control either from the deserialized settings file or from fixed
    ''' defaults, then fills the field lists. Each assignment has its own Try, so one failing value
    ''' falls back alone while the rest still load.
    ''' </summary>
    Public Sub _ReadConfig()
        Try
            ' The file's existence alone decides between the two branches. A file that exists but
            ' cannot be deserialized still takes this branch, where each field then falls back
            ' through its own Catch.
            If File.Exists(Application.StartupPath & "\" & FileName) Then
                Try
                    Using stream As Stream = File.OpenRead(Application.StartupPath & "\" & FileName)
                        Dim bFormatter As New BinaryFormatter
                        ' CType throws if the stream holds something other than a Loan. That error
                        ' is caught just below, leaving TestLoan unchanged.
                        TestLoan = CType(bFormatter.Deserialize(stream), Loan)
                    End Using


                Catch ex As Exception
                End Try

                ' ket qua seting
                Try
                    ' The fallback for this check box is True, matching the no-file default, while
                    ' most other check boxes fall back to False.
                    Try
                        CheckBox1.Checked = TestLoan._Opentext
                    Catch ex As Exception
                        CheckBox1.Checked = True
                    End Try
                    ' Assigning these four buttons in order raises CheckedChanged, and each change
                    ' reruns partExport, which rewrites Txtdir and the saved path to match the
                    ' restored format.
                    Try
                        RadioButton1.Checked = TestLoan._Texport1
                    Catch ex As Exception
                        RadioButton1.Checked = False
                    End Try
                    Try
                        RadioButton2.Checked = TestLoan._Texport2
                    Catch ex As Exception
                        RadioButton2.Checked = False
                    End Try
                    Try
                        RadioButton3.Checked = TestLoan._Texport3

                    Catch ex As Exception
                        RadioButton3.Checked = False
                    End Try
                    Try
                        RadioButton4.Checked = TestLoan._Texport4
                    Catch ex As Exception
                        RadioButton4.Checked = False
                    End Try
                    ' Number and date format strings are restored as plain text; they are not
                    ' checked here for validity as .NET format patterns.
                    Try
                        TextBox4.Text = TestLoan._numformat
                    Catch ex As Exception
                        TextBox4.Text = ""
                    End Try
                    Try
                        TextBox6.Text = TestLoan._dateformat
                    Catch ex As Exception
                        TextBox6.Text = ""
                    End Try
                    Try
                        CheckBox2.Checked = TestLoan._extractdt
                    Catch ex As Exception
                        CheckBox2.Checked = False

                    End Try
                    Try
                        TextBox2.Text = TestLoan._date
                    Catch ex As Exception
                        TextBox2.Text = ""

                    End Try
                    Try
                        comboBox2.Text = TestLoan._time
                    Catch ex As Exception
                        comboBox2.Text = ""

                    End Try
                    ' These four buttons also take their state from separate Booleans, so the
                    ' saved values alone decide which one ends up checked.
                    Try
                        RadioButton5.Checked = TestLoan._Toption1
                    Catch ex As Exception
                        RadioButton5.Checked = False

                    End Try
                    Try
                        RadioButton6.Checked = TestLoan._Toption2
                    Catch ex As Exception
                        RadioButton6.Checked = False

                    End Try
                    Try
                        RadioButton7.Checked = TestLoan._Toption3
                    Catch ex As Exception
                        RadioButton7.Checked = False
                    End Try
                    Try
                        RadioButton8.Checked = TestLoan._Toption4
                    Catch ex As Exception
                        RadioButton8.Checked = False
                    End Try
                    ' Each symbol option pairs a check box with a text box holding its value
                    ' (front, middle, back). Each half is restored on its own, so one can load
                    ' while the other falls back.
                    Try
                        txtChboxfont.Checked = TestLoan._frontsymbol
                    Catch ex As Exception
                        txtChboxfont.Checked = False
                    End Try
                    Try
                        txtaciifont.Text = TestLoan._frontsymbolvalue
                    Catch ex As Exception
                        txtaciifont.Text = ""
                    End Try
                    Try
                        txtChboxmidle.Checked = TestLoan._midlesymbol
                    Catch ex As Exception
                        txtChboxmidle.Checked = False
                    End Try
                    Try
                        txtaciimidle.Text = TestLoan._midlesymbolvalue
                    Catch ex As Exception
                        txtaciimidle.Text = ""
                    End Try
                    Try
                        txtRdascii.Checked = TestLoan._symbol
                    Catch ex As Exception
                        txtRdascii.Checked = False
                    End Try
                    Try
                        txtsingle.Checked = TestLoan._space
                    Catch ex As Exception
                        txtsingle.Checked = False
                    End Try
                    Try
                        txtChboxback.Checked = TestLoan._backsymbol
                    Catch ex As Exception
                        txtChboxback.Checked = False
                    End Try
                    Try
                        txtaciiback.Text = TestLoan._backsymbolvalue
                    Catch ex As Exception
                        txtaciiback.Text = ""
                    End Try

                    ' Stays False unless the chosen branch completes without an exception. Any _td
                    ' outside 0 to 2 also leaves it False, which sends control to the grid-column
                    ' listing below.
                    Dim _ktra As Boolean
                    Select Case _td
                        Case 0
                            Try
                                ' And evaluates both sides, so a Nothing in either list throws
                                ' here, skips to the Catch and leaves _ktra False. The grid
                                ' columns are then listed instead.
                                If TestLoan._listR1.Count = 0 And TestLoan._listR2.Count = 0 Then
                                    Try
                                        Export_advance()
                                    Catch ex As Exception

                                    End Try
                                Else
                                    ' The saved lists replace whatever is there. Each list has its
                                    ' own Try, so a failure partway through the first still lets
                                    ' the second fill.
                                    ListBox1.Items.Clear()
                                    ListBox2.Items.Clear()
                                    Try
                                        For i As Integer = 0 To TestLoan._listR1.Count - 1
                                            ListBox1.Items.Add(TestLoan._listR1.Item(i).ToString)
                                        Next
                                    Catch ex As Exception

                                    End Try

                                    Try
                                        For i As Integer = 0 To TestLoan._listR2.Count - 1
                                            ListBox2.Items.Add(TestLoan._listR2.Item(i).ToString)
                                        Next

                                    Catch ex As Exception

                                    End Try

                                End If
                                ' Marks this branch as handled. An exception inside the inner
                                ' per-list Try blocks does not reach here as a failure, so _ktra
                                ' can be True with partly filled lists.
                                _ktra = True

                            Catch ex As Exception
                                _ktra = False

                            End Try

                        ' Same steps as case 0, but with the _listF pair.
                        Case 1
                            Try
                                If TestLoan._listF1.Count = 0 And TestLoan._listF2.Count = 0 Then
                                    Try
                                        Export_advance()
                                    Catch ex As Exception

                                    End Try
                                Else
                                    ListBox1.Items.Clear()
                                    ListBox2.Items.Clear()
                                    Try
                                        For i As Integer = 0 To TestLoan._listF1.Count - 1
                                            ListBox1.Items.Add(TestLoan._listF1.Item(i).ToString)
                                        Next
                                    Catch ex As Exception

                                    End Try

                                    Try
                                        For i As Integer = 0 To TestLoan._listF2.Count - 1
                                            ListBox2.Items.Add(TestLoan._listF2.Item(i).ToString)
                                        Next

                                    Catch ex As Exception

                                    End Try
                                End If
                                _ktra = True
                            Catch ex As Exception
                                _ktra = False

                            End Try

                        ' Same steps as case 0, but with the _listL pair.
                        Case 2
                            Try
                                If TestLoan._listL1.Count = 0 And TestLoan._listL2.Count = 0 Then
                                    Try
                                        Export_advance()

                                    Catch ex As Exception

                                    End Try
                                Else
                                    ListBox1.Items.Clear()
                                    ListBox2.Items.Clear()
                                    Try
                                        For i As Integer = 0 To TestLoan._listL1.Count - 1
                                            ListBox1.Items.Add(TestLoan._listL1.Item(i).ToString)
                                        Next
                                    Catch ex As Exception

                                    End Try

                                    Try
                                        For i As Integer = 0 To TestLoan._listL2.Count - 1
                                            ListBox2.Items.Add(TestLoan._listL2.Item(i).ToString)
                                        Next

                                    Catch ex As Exception

                                    End Try
                                End If
                                _ktra = True

                            Catch ex As Exception
                                _ktra = False

                            End Try

                    End Select
                    ' Last-resort fill: any failure in the chosen branch, or a _td with no branch,
                    ' shows all grid columns as available rather than leaving the lists empty.
                    Try
                        If Not _ktra Then
                            Try
                                Export_advance()

                            Catch ex As Exception

                            End Try
                        End If

                    Catch ex As Exception

                    End Try


                Catch ex As Exception

                End Try
            Else
                ' No settings file: a fixed default set is applied. The Catch bodies repeat the
                ' same values, so a failed assignment is simply tried once more.
                Try
                    Try
                        CheckBox1.Checked = True
                    Catch ex As Exception
                        CheckBox1.Checked = True
                    End Try
                    Try
                        ' Checking RadioButton1 runs partExport through CheckedChanged, so the
                        ' default path ends in OutputData.txt.
                        RadioButton1.Checked = True
                    Catch ex As Exception
                        RadioButton1.Checked = True
                    End Try
                    Try
                        RadioButton2.Checked = False
                    Catch ex As Exception
                        RadioButton2.Checked = False
                    End Try
                    Try
                        RadioButton3.Checked = False

                    Catch ex As Exception
                        RadioButton3.Checked = False
                    End Try
                    Try
                        RadioButton4.Checked = False
                    Catch ex As Exception
                        RadioButton4.Checked = False
                    End Try
                    Try
                        ' Default number format, five zero placeholders; with .NET custom formats,
                        ' 42 would appear as 00042.
                        TextBox4.Text = "00000"
                    Catch ex As Exception
                        TextBox4.Text = "00000"
                    End Try
                    Try
                        ' .NET custom pattern: dd day, MM month, yyyy four-digit year, HH 24-hour
                        ' hour, mm minutes.
                        TextBox6.Text = "dd/MM/yyyy HH:mm"
                    Catch ex As Exception
                        TextBox6.Text = "dd/MM/yyyy HH:mm"
                    End Try
                    Try
                        CheckBox2.Checked = False
                    Catch ex As Exception
                        CheckBox2.Checked = False

                    End Try
                    Try
                        ' Separate default date and time patterns, in the same .NET custom format
                        ' syntax as above.
                        TextBox2.Text = "dd/MM/yyyy"
                    Catch ex As Exception
                        TextBox2.Text = "dd/MM/yyyy"

                    End Try
                    Try
                        comboBox2.Text = "HH:mm:ss"
                    Catch ex As Exception
                        comboBox2.Text = "HH:mm:ss"

                    End Try
                    Try
                        RadioButton5.Checked = True
                    Catch ex As Exception
                        RadioButton5.Checked = True

                    End Try
                    Try
                        RadioButton6.Checked = False
                    Catch ex As Exception
                        RadioButton6.Checked = False

                    End Try
                    Try
                        RadioButton7.Checked = False
                    Catch ex As Exception
                        RadioButton7.Checked = False
                    End Try
                    Try
                        RadioButton8.Checked = False
                    Catch ex As Exception
                        RadioButton8.Checked = False
                    End Try
                    Try
                        txtChboxfont.Checked = False
                    Catch ex As Exception
                        txtChboxfont.Checked = False
                    End Try
                    Try
                        txtaciifont.Text = ""
                    Catch ex As Exception
                        txtaciifont.Text = ""
                    End Try
                    Try
                        txtChboxmidle.Checked = ""
                    Catch ex As Exception
                        txtChboxmidle.Checked = False
                    End Try
                    Try
                        txtaciimidle.Text = ""
                    Catch ex As Exception
                        txtaciimidle.Text = ""
                    End Try
                    Try
                        txtRdascii.Checked = False
                    Catch ex As Exception
                        txtRdascii.Checked = False
                    End Try
                    Try
                        txtsingle.Checked = False
                    Catch ex As Exception
                        txtsingle.Checked = False
                    End Try
                    Try
                        txtChboxback.Checked = False
                    Catch ex As Exception
                        txtChboxback.Checked = False
                    End Try
                    Try
                        txtaciiback.Text = ""
                    Catch ex As Exception
                        txtaciiback.Text = ""
                    End Try

                    ' Without saved lists, the field lists always start from the grid's columns.
                    Try
                        Export_advance()
                    Catch ex As Exception

                    End Try

                Catch ex As Exception

                End Try

            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
