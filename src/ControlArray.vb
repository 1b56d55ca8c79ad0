' Groups the TestForm default instance's controls into arrays so they can be reached by index; the
' arrays fill when the module is first used.
Imports System.Buffer
Imports YmLib


Module ControlArray


    ''' <summary>
    ''' Index 0 is CheckBox1 and index 7 is CheckBox8; list order sets each index.
    ''' </summary>
    Public myCheckBoxen1() As CheckBox = {TestForm.CheckBox1, TestForm.CheckBox2, TestForm.CheckBox3, TestForm.CheckBox4, TestForm.CheckBox5, TestForm.CheckBox6, TestForm.CheckBox7, TestForm.CheckBox8}
    Public myCheckBoxen2() As CheckBox = {TestForm.CheckBox9, TestForm.CheckBox10, TestForm.CheckBox11, TestForm.CheckBox12, TestForm.CheckBox13, TestForm.CheckBox14, TestForm.CheckBox15, TestForm.CheckBox16}
    Public myInBox1() As RadioButton = {TestForm.InBox1, TestForm.InBox2, TestForm.InBox3, TestForm.InBox4, TestForm.InBox5, TestForm.InBox6, TestForm.InBox7, TestForm.InBox8}
    Public myInBox2() As RadioButton = {TestForm.InBox9, TestForm.InBox10, TestForm.InBox11, TestForm.InBox12, TestForm.InBox13, TestForm.InBox14, TestForm.InBox15, TestForm.InBox16}
    ''' <summary>
    ''' Only two entries, at indexes 0 and 1.
    ''' </summary>
    Public myChannel() As TextBox = {TestForm.txtch1, TestForm.txtch2}

End Module
