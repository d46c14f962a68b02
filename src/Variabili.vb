''' <summary>
''' Module-level public fields share one current Record, fixed-size buffers and a counter starting
''' at -1 across the program.
''' </summary>
Module Variabili
    Public CurrentRecord As Record
    ''' <summary>
    ''' VB array bounds are inclusive, so this holds twelve chars and the integer arrays below hold
    ''' four each.
    ''' </summary>
    Public CharBuffer(11) As Char
    Public ByteEtà(3) As Integer
    Public ByteNumero(3) As Integer
    Public num As Integer = -1

    Structure Record
        Dim Nome As String
        Dim Cognome As String
        Dim Età As Integer
        Dim Numero As Integer
    End Structure
End Module
