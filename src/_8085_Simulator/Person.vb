Namespace _8085_Simulator
''' <summary>
''' One row of the instruction list (list1, shown in DataGridView1): its address, label, mnemonic
''' and machine code, all as text. The grid takes its columns from these properties, in this order.
''' </summary>
Public Class Person
    Public Property address As String
    Public Property Labels As String
    Public Property mnemonic As String
    Public Property mcode As String

    Public Sub New(ByVal address As String, ByVal Labels As String, ByVal mnemonic As String, ByVal mcode As String)
        Me.address = address
        Me.Labels = Labels
        Me.mnemonic = mnemonic
        Me.mcode = mcode
    End Sub
End Class
End Namespace
