' The relay checkboxes of TestForm's default instance in groups of eight: myCheckBoxenN(i) is the
' checkbox of relay 8 * (N - 1) + i + 1, the one in group N whose Tag is 1 << i.
Module ControlArray
    Public ReadOnly myCheckBoxen1 As Func(Of Integer, CheckBox) = Function(i) Relais(1, i)
    Public ReadOnly myCheckBoxen2 As Func(Of Integer, CheckBox) = Function(i) Relais(2, i)
    Public ReadOnly myCheckBoxen3 As Func(Of Integer, CheckBox) = Function(i) Relais(3, i)
    Public ReadOnly myCheckBoxen4 As Func(Of Integer, CheckBox) = Function(i) Relais(4, i)
    Public ReadOnly myCheckBoxen5 As Func(Of Integer, CheckBox) = Function(i) Relais(5, i)
    Public ReadOnly myCheckBoxen6 As Func(Of Integer, CheckBox) = Function(i) Relais(6, i)
    Public ReadOnly myCheckBoxen7 As Func(Of Integer, CheckBox) = Function(i) Relais(7, i)
    Public ReadOnly myCheckBoxen8 As Func(Of Integer, CheckBox) = Function(i) Relais(8, i)

    Private Function Relais(gruppe As Integer, i As Integer) As CheckBox
        Return CType(My.Forms.TestForm.GroupBox1.Controls("CheckBox" & (8 * (gruppe - 1) + i + 1)), CheckBox)
    End Function
End Module
