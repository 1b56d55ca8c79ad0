''' <summary>
''' Builds a form in code with sixteen check boxes, sixteen radio buttons and two text boxes, and
''' places them in columns of eight. Each field gets its own new control when declared. The
''' constructor gathers them into one array in a fixed order, and that order sets both position and
''' caption.
''' </summary>
Public Class TestForm
    Inherits Form

    Friend CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, CheckBox9, CheckBox10, CheckBox11, CheckBox12, CheckBox13, CheckBox14, CheckBox15, CheckBox16 As New CheckBox
    Friend InBox1, InBox2, InBox3, InBox4, InBox5, InBox6, InBox7, InBox8, InBox9, InBox10, InBox11, InBox12, InBox13, InBox14, InBox15, InBox16 As New RadioButton
    Friend txtch1, txtch2 As New TextBox

    Public Sub New()
        Dim all As Control() = {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, CheckBox9, CheckBox10, CheckBox11, CheckBox12, CheckBox13, CheckBox14, CheckBox15, CheckBox16,
            InBox1, InBox2, InBox3, InBox4, InBox5, InBox6, InBox7, InBox8, InBox9, InBox10, InBox11, InBox12, InBox13, InBox14, InBox15, InBox16, txtch1, txtch2}
        For i = 0 To all.Length - 1
            ' i \ 8 picks a column 110 pixels wide and i Mod 8 picks a row 26 pixels high, so i =
            ' 17 (InBox2) lands at (232, 38).
            all(i).Location = New Drawing.Point(12 + (i \ 8) * 110, 12 + (i Mod 8) * 26)
            ' Only the 32 boxes get captions, numbered 1 to 16 twice. The two text boxes fill
            ' column four and stay blank.
            If i < 32 Then all(i).Text = CStr(i Mod 16 + 1)
        Next
        Controls.AddRange(all)
        ClientSize = New Drawing.Size(580, 230)
        Name = "TestForm"
        Text = Name
    End Sub
End Class
