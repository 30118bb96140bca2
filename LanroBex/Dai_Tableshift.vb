Partial Public Class Dai_Tableshift
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend WithEvents lets a Handles clause in any part of this partial class bind to the
    ''' column's events, and assigning another column object to the field moves those handlers to
    ''' the new one.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The time pickers come in groups of four per day, with the trailing digit 1 to 7 naming the
    ''' day. beforTimeStart and beforTimeStop bound the span before the break, and afterTimeStart
    ''' and afterTimeStop bound the span after it. A day's four pickers share one digit, so a change
    ''' to one day must touch all four names with that digit.
    ''' </summary>
    Friend WithEvents beforTimeStop2 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Declaration order does not follow the day digits: day 2's before pair sits apart from its
    ''' after pair further down, and day 7 comes last, so find a day's pickers by digit, not by
    ''' position.
    ''' </summary>
    Friend WithEvents beforTimeStart2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents afterTimeStop1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents afterTimeStart1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents beforTimeStop1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents beforTimeStart1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents afterTimeStop6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents afterTimeStart6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents beforTimeStop6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents beforTimeStart6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents afterTimeStop5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents afterTimeStart5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents beforTimeStop5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents beforTimeStart5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents afterTimeStop4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents afterTimeStart4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents beforTimeStop4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents beforTimeStart4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents afterTimeStop3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents afterTimeStart3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents beforTimeStop3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents beforTimeStart3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents afterTimeStop2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents afterTimeStart2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents afterTimeStop7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents afterTimeStart7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents beforTimeStop7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents beforTimeStart7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' DateTimePicker1 to DateTimePicker7 hold one date per day of the week, numbered the same way
    ''' as the time pickers.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Labels and date pickers alternate in falling order here, from Label9 beside DateTimePicker7
    ''' down to Label4 beside DateTimePicker2; declaration order alone does not tie a label to a
    ''' picker.
    ''' </summary>
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Like the columns at the top of the list, these are Friend, so other forms in the same
    ''' assembly can reach and change them directly, not only code in this class.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level makes this field Private, so outside code can reach it only through the
    ''' write-only IDsh; like every String field here, it starts as Nothing until its setter runs.
    ''' </summary>
    Dim IDshval As String
    ''' <summary>
    ''' Each line holds the three strings for one day digit, 1 to 7, and the names differ only in
    ''' their S and T letters; these fields are Private like IDshval and are filled by the matching
    ''' setters below.
    ''' </summary>
    Dim sT1val, sST1val, sSTT1val As String
    Dim sT2val, sST2val, sSTT2val As String
    Dim sT3val, sST3val, sSTT3val As String
    Dim sT4val, sST4val, sSTT4val As String
    Dim sT5val, sST5val, sSTT5val As String
    Dim sT6val, sST6val, sSTT6val As String
    Dim sT7val, sST7val, sSTT7val As String

    ''' <summary>
    ''' The property is write-only, so other screens can pass the shift identifier in but can never
    ''' read it back through this form. No setter here checks its input, so Nothing or an empty
    ''' string is stored as given.
    ''' </summary>
    Public WriteOnly Property IDsh() As String
        Set(ByVal value As String)
            ' The value is stored as given: a second call overwrites the first, and the form keeps
            ' no record that the property was ever set.
            IDshval = value
        End Set
    End Property
    ''' <summary>
    ''' Like every setter below it, this writes its own field, named after it with val added, so
    ''' setting sT1 after IDsh leaves the shift identifier in IDshval.
    ''' </summary>
    Public WriteOnly Property sT1() As String
        Set(ByVal value As String)
            ' The setter touches no control, so nothing on screen changes when it runs.
            sT1val = value
        End Set
    End Property
    ''' <summary>
    ''' sST1 and sSTT1 differ by one letter and both take a String, so writing to the wrong one
    ''' compiles and runs without error and leaves the intended field unchanged.
    ''' </summary>
    Public WriteOnly Property sST1() As String
        Set(ByVal value As String)
            sST1val = value
        End Set
    End Property
    Public WriteOnly Property sSTT1() As String
        Set(ByVal value As String)
            sSTT1val = value
        End Set
    End Property
    ''' <summary>
    ''' Day 2 repeats the three-setter pattern; through day 7 the digit in each property name always
    ''' matches the digit of the field it writes, so sT2 fills sT2val and sSTT2 fills sSTT2val.
    ''' </summary>
    Public WriteOnly Property sT2() As String
        Set(ByVal value As String)
            sT2val = value
        End Set
    End Property
    Public WriteOnly Property sST2() As String
        Set(ByVal value As String)
            sST2val = value
        End Set
    End Property
    Public WriteOnly Property sSTT2() As String
        Set(ByVal value As String)
            sSTT2val = value
        End Set
    End Property
    ''' <summary>
    ''' Setters can be called in any order and any number of times, and none depends on another
    ''' having run first; setting only day 3 leaves the other days' fields as Nothing.
    ''' </summary>
    Public WriteOnly Property sT3() As String
        Set(ByVal value As String)
            sT3val = value
        End Set
    End Property
    Public WriteOnly Property sST3() As String
        Set(ByVal value As String)
            sST3val = value
        End Set
    End Property
    Public WriteOnly Property sSTT3() As String
        Set(ByVal value As String)
            sSTT3val = value
        End Set
    End Property
    Public WriteOnly Property sT4() As String
        Set(ByVal value As String)
            sT4val = value
        End Set
    End Property
    Public WriteOnly Property sST4() As String
        Set(ByVal value As String)
            sST4val = value
        End Set
    End Property
    Public WriteOnly Property sSTT4() As String
        Set(ByVal value As String)
            sSTT4val = value
        End Set
    End Property
    ''' <summary>
    ''' No setter converts text to a time, so a value such as 08:00 stays the text 08:00 in sT5val.
    ''' </summary>
    Public WriteOnly Property sT5() As String
        Set(ByVal value As String)
            sT5val = value
        End Set
    End Property
    Public WriteOnly Property sST5() As String
        Set(ByVal value As String)
            sST5val = value
        End Set
    End Property
    Public WriteOnly Property sSTT5() As String
        Set(ByVal value As String)
            sSTT5val = value
        End Set
    End Property
    Public WriteOnly Property sT6() As String
        Set(ByVal value As String)
            sT6val = value
        End Set
    End Property
    Public WriteOnly Property sST6() As String
        Set(ByVal value As String)
            sST6val = value
        End Set
    End Property
    Public WriteOnly Property sSTT6() As String
        Set(ByVal value As String)
            sSTT6val = value
        End Set
    End Property
    ''' <summary>
    ''' Because the properties are WriteOnly, a caller cannot read sT7 back to check what it set;
    ''' Visual Basic rejects any read of the property at compile time.
    ''' </summary>
    Public WriteOnly Property sT7() As String
        Set(ByVal value As String)
            sT7val = value
        End Set
    End Property
    Public WriteOnly Property sST7() As String
        Set(ByVal value As String)
            sST7val = value
        End Set
    End Property
    ''' <summary>
    ''' This is the last of the 21 per-day setters; each keeps its value apart from IDshval.
    ''' </summary>
    Public WriteOnly Property sSTT7() As String
        Set(ByVal value As String)
            ' Assigning Nothing through any setter puts its field back to the starting value,
            ' since none of the setters tells an unset field from one set to Nothing or an empty
            ' string.
            sSTT7val = value
        End Set
    End Property
End Class
