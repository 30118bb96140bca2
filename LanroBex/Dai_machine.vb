''' <summary>
''' Adds or edits one time clock of frm_machine: its name, IP address, port, machine number, type
''' and sub-ID. The caller fills the boxes, shows the dialog and reads them back after OK.
''' </summary>
Public Class Dai_machine
    ''' <summary>
    ''' The machine types in the order of their numbers 1 to 5, as Dai_downloadG8 lists them.
    ''' </summary>
    Public Shared ReadOnly MachineTypes() As String = Split("ZKTIME,จีบิท G6,จีบิท G8,จีบิท G2,ZKTIME RBX", ",")

    Public Sub New()
        InitializeComponent()
        cmbType.Items.AddRange(MachineTypes)
        cmbType.SelectedIndex = 0
    End Sub
End Class
