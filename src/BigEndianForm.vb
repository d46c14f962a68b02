''' <summary>
''' Lets the user enter a name, surname, age and number, then reveals a 20-cell memory layout one
''' click at a time, with the B row of labels in big-endian order and the L row in little-endian
''' order. The first click on Start checks and locks the four boxes, copies them into CurrentRecord,
''' and fills CharBuffer, ByteEtà and ByteNumero. Each later click advances num and shows one cell
''' through Controlla. Cells 0 to 11 hold the name and surname characters, 12 to 15 the age bytes
''' and 16 to 19 the number bytes. Once num reaches 20 the boxes unlock and Numera_Label restores
''' the cell indexes for a new round, while the KeyPress handlers limit typing to letters or to
''' digits.
''' </summary>
Public Class BigEndianForm
    ''' <summary>
    ''' False while the four boxes can be edited and True while clicks are revealing cells;
    ''' Start_Click branches on it.
    ''' </summary>
    Dim inserito As Boolean = False

    ''' <summary>
    ''' Empties the boxes and shows each label its cell index, so the form opens in the entry state.
    ''' </summary>
    Private Sub BigEndianForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TextBoxNome.Text = Nothing
        TextBoxCognome.Text = Nothing
        TextBoxEtà.Text = Nothing
        TextBoxNumero.Text = Nothing
        Numera_Label()
    End Sub

    Private Sub Start_Click(sender As System.Object, e As System.EventArgs) Handles Start.Click
        If Not inserito Then
            ' In Visual Basic a string compared with Nothing also matches an empty string, so a
            ' blank box shows its message and Exit Sub leaves inserito False with nothing locked;
            ' the button pressed in the message is not checked.
            If Not TextBoxNome.Text = Nothing Then
                CurrentRecord.Nome = TextBoxNome.Text
            Else
                MsgBox("Nome non inserito", MsgBoxStyle.OkCancel)
                Exit Sub
            End If
            If Not TextBoxCognome.Text = Nothing Then
                CurrentRecord.Cognome = TextBoxCognome.Text
            Else
                MsgBox("Cognome non inserito", MsgBoxStyle.OkCancel)
                Exit Sub
            End If
            If Not TextBoxEtà.Text = Nothing Then
                CurrentRecord.Età = TextBoxEtà.Text
            Else
                MsgBox("Età non inserito", MsgBoxStyle.OkCancel)
                Exit Sub
            End If
            If Not TextBoxNumero.Text = Nothing Then
                CurrentRecord.Numero = TextBoxNumero.Text
            Else
                MsgBox("Numero non inserito", MsgBoxStyle.OkCancel)
                Exit Sub
            End If
            ' The boxes stay locked until the last cell is shown, so their text cannot change
            ' between the buffer calculation below and the clicks that reveal it.
            TextBoxNome.Enabled = False
            TextBoxCognome.Enabled = False
            TextBoxEtà.Enabled = False
            TextBoxNumero.Enabled = False
            Start.Text = "Continua"
            inserito = True
            ' The buffers must be filled here, before any Continua click, because Controlla only
            ' reads them.
            CalcolaCaratteri()
            CalcolaEtà()
            CalcolaNumero()
        Else
            ' After a reset num is -1, so the first click shows cell 0 and the twentieth shows
            ' cell 19; the next click brings num to 20, which matches no case in Controlla and
            ' only resets the form.
            num += 1
            Controlla(num)
            If num = 20 Then
                inserito = False
                Start.Text = "Start!"
                ' Set to -1 so that the next round's first increment lands on cell 0.
                num = -1
                TextBoxNome.Enabled = True
                TextBoxCognome.Enabled = True
                TextBoxEtà.Enabled = True
                TextBoxNumero.Enabled = True
                Numera_Label()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Writes cell num into both label rows; a value outside 0 to 19 matches no case and changes
    ''' nothing.
    ''' </summary>
    Private Sub Controlla(num As Object)
        Select Case num
            ' Each character fills a single cell, so cells 0 to 11 show the same value in both
            ' rows; byte order only rearranges the multi-byte values from cell 12 on.
            Case 0
                LabelB0.Text = CharBuffer(num)
                LabelL0.Text = CharBuffer(num)
            Case 1
                LabelB1.Text = CharBuffer(num)
                LabelL1.Text = CharBuffer(num)
            Case 2
                LabelB2.Text = CharBuffer(num)
                LabelL2.Text = CharBuffer(num)
            Case 3
                LabelB3.Text = CharBuffer(num)
                LabelL3.Text = CharBuffer(num)
            Case 4
                LabelB4.Text = CharBuffer(num)
                LabelL4.Text = CharBuffer(num)
            Case 5
                LabelB5.Text = CharBuffer(num)
                LabelL5.Text = CharBuffer(num)
            Case 6
                LabelB6.Text = CharBuffer(num)
                LabelL6.Text = CharBuffer(num)
            Case 7
                LabelB7.Text = CharBuffer(num)
                LabelL7.Text = CharBuffer(num)
            Case 8
                LabelB8.Text = CharBuffer(num)
                LabelL8.Text = CharBuffer(num)
            Case 9
                LabelB9.Text = CharBuffer(num)
                LabelL9.Text = CharBuffer(num)
            Case 10
                LabelB10.Text = CharBuffer(num)
                LabelL10.Text = CharBuffer(num)
            Case 11
                LabelB11.Text = CharBuffer(num)
                LabelL11.Text = CharBuffer(num)
            ' ByteEtà(0) is the least significant byte. Big-endian puts the most significant byte at
            ' the lowest address, and little-endian does the reverse. For age 300 = 256 + 44,
            ' big-endian shows 0, 0, 1, 44 in cells 12 to 15, while little-endian shows 44, 1, 0,
            ' 0.
            Case 12
                LabelB12.Text = ByteEtà(3)
                LabelL12.Text = ByteEtà(0)
            Case 13
                LabelB13.Text = ByteEtà(2)
                LabelL13.Text = ByteEtà(1)
            Case 14
                LabelB14.Text = ByteEtà(1)
                LabelL14.Text = ByteEtà(2)
            Case 15
                LabelB15.Text = ByteEtà(0)
                LabelL15.Text = ByteEtà(3)
            ' Same layout as the age, for the number's four bytes in cells 16 to 19.
            Case 16
                LabelB16.Text = ByteNumero(3)
                LabelL16.Text = ByteNumero(0)
            Case 17
                LabelB17.Text = ByteNumero(2)
                LabelL17.Text = ByteNumero(1)
            Case 18
                LabelB18.Text = ByteNumero(1)
                LabelL18.Text = ByteNumero(2)
            Case 19
                LabelB19.Text = ByteNumero(0)
                LabelL19.Text = ByteNumero(3)
        End Select

    End Sub
    ''' <summary>
    ''' Lays out the name, one space, then the surname, and pads the remaining cells up to 11 with
    ''' "0". For "Ann" and "Rossi": cells 0-2 hold Ann, 3 a space, 4-8 Rossi, 9-11 "0". With at most
    ''' five letters per box, as the KeyPress handlers allow when typing, the text reaches at most
    ''' cell 10.
    ''' </summary>
    Private Sub CalcolaCaratteri()
        For i = 0 To TextBoxNome.Text.Length - 1
            CharBuffer(i) = TextBoxNome.Text.ElementAt(i)
        Next
        CharBuffer(TextBoxNome.TextLength) = " "
        For i = 0 To TextBoxCognome.Text.Length - 1
            ' The surname starts one past the space, at the name's length plus 1.
            CharBuffer(i + TextBoxNome.Text.Length + 1) = TextBoxCognome.Text.ElementAt(i)
        Next
        For i = TextBoxNome.TextLength + 1 + TextBoxCognome.TextLength To 11
            CharBuffer(i) = "0"
        Next
    End Sub
    ''' <summary>
    ''' Splits the age into 32 bits, least significant first, so Bit(i, j) is bit 8*i + j and row i
    ''' is byte i.
    ''' </summary>
    Private Sub CalcolaEtà()
        Dim Bit(4, 8) As Integer
        Dim x As Integer = TextBoxEtà.Text
        For i = 0 To 3
            For j = 0 To 7
                ' For an Integer, x = Nothing means x = 0: once every set bit has been shifted
                ' out, the remaining bits are stored as 0.
                If Not x = Nothing Then
                    Bit(i, j) = x Mod 2
                    x \= 2
                Else
                    Bit(i, j) = 0
                End If
            Next
        Next
        ' Reassembles each byte from its bits. For 300 this gives ByteEtà = 44, 1, 0, 0.
        For i = 0 To 3
            x = 0
            For j = 0 To 7
                x += 2 ^ j * Bit(i, j)
            Next
            ByteEtà(i) = x
        Next
    End Sub
    ''' <summary>
    ''' Same split as CalcolaEtà, applied to the number. For 1000 = 3 * 256 + 232, ByteNumero
    ''' becomes 232, 3, 0, 0, so the big-endian row shows 0, 0, 3, 232 in cells 16 to 19.
    ''' </summary>
    Private Sub CalcolaNumero()
        Dim Bit(4, 8) As Integer
        Dim x As Integer = TextBoxNumero.Text
        For i = 0 To 3
            For j = 0 To 7
                If Not x = Nothing Then
                    Bit(i, j) = x Mod 2
                    x \= 2
                Else
                    Bit(i, j) = 0
                End If
            Next
        Next
        For i = 0 To 3
            x = 0
            For j = 0 To 7
                x += 2 ^ j * Bit(i, j)
            Next
            ByteNumero(i) = x
        Next
    End Sub

    ''' <summary>
    ''' While the name has fewer than five characters, only A-Z, a-z, backspace (8) and code 24 pass
    ''' through. Any other key, or any key except backspace once there are five characters, is
    ''' replaced by character code 0.
    ''' </summary>
    Private Sub TextBoxNome_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxNome.KeyPress
        If TextBoxNome.TextLength < 5 OrElse e.KeyChar = ControlChars.Back Then
            Dim ch As Short
            ch = Asc(e.KeyChar)

            If (ch < 65 And ch <> 24 And ch <> 8) Then
                ch = 0
            End If

            ' Codes 91 to 96 are the symbols between the upper-case and lower-case letters.
            If ch > 90 And ch < 97 Then
                ch = 0
            ElseIf ch > 122 Then
                ch = 0
            End If
            e.KeyChar = Chr(ch)
        Else
            e.KeyChar = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Same filter as the name box, for the surname.
    ''' </summary>
    Private Sub TextBoxCognome_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxCognome.KeyPress
        If TextBoxCognome.TextLength < 5 OrElse e.KeyChar = ControlChars.Back Then
            Dim ch As Short
            ch = Asc(e.KeyChar)

            If (ch < 65 And ch <> 24 And ch <> 8) Then
                ch = 0
            End If

            If ch > 90 And ch < 97 Then
                ch = 0
            ElseIf ch > 122 Then
                ch = 0
            End If
            e.KeyChar = Chr(ch)
        Else
            e.KeyChar = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Lets through only the digits 0-9, backspace (8) and code 24, and refuses a 0 as the first
    ''' character, so the age has no leading zero.
    ''' </summary>
    Private Sub TextBoxEtà_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxEtà.KeyPress
        Dim ch As Short
        ch = Asc(e.KeyChar)

        If ch < 48 And ch <> 24 And ch <> 8 Then
            ch = 0
        End If
        If ch > 57 Then
            ch = 0
        End If
        If e.KeyChar = "0" And TextBoxEtà.TextLength = 0 Then
            ch = 0
        End If
        'ECCO L'ISTRUZIONE CHE "ANNULLA" IL CARATTERE DIGITATO, SE NON E'
        'UN NUMERO
        e.KeyChar = Chr(ch)

    End Sub
    ''' <summary>
    ''' Same digit filter as the age box, for the number.
    ''' </summary>
    Private Sub TextBoxNumero_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxNumero.KeyPress
        Dim ch As Short
        ch = Asc(e.KeyChar)

        If ch < 48 And ch <> 24 And ch <> 8 Then
            ch = 0
        End If
        If ch > 57 Then
            ch = 0
        End If
        If e.KeyChar = "0" And TextBoxNumero.TextLength = 0 Then
            ch = 0
        End If
        'ECCO L'ISTRUZIONE CHE "ANNULLA" IL CARATTERE DIGITATO, SE NON E'
        'UN NUMERO
        e.KeyChar = Chr(ch)
    End Sub

    ''' <summary>
    ''' Shows each cell's index in both rows, at load and after the last cell, so every cell reads
    ''' as not yet revealed.
    ''' </summary>
    Private Sub Numera_Label()
        LabelB0.Text = "0"
        LabelB1.Text = "1"
        LabelB2.Text = "2"
        LabelB3.Text = "3"
        LabelB4.Text = "4"
        LabelB5.Text = "5"
        LabelB6.Text = "6"
        LabelB7.Text = "7"
        LabelB8.Text = "8"
        LabelB9.Text = "9"
        LabelB10.Text = "10"
        LabelB11.Text = "11"
        LabelB12.Text = "12"
        LabelB13.Text = "13"
        LabelB14.Text = "14"
        LabelB15.Text = "15"
        LabelB16.Text = "16"
        LabelB17.Text = "17"
        LabelB18.Text = "18"
        LabelB19.Text = "19"

        LabelL0.Text = "0"
        LabelL1.Text = "1"
        LabelL2.Text = "2"
        LabelL3.Text = "3"
        LabelL4.Text = "4"
        LabelL5.Text = "5"
        LabelL6.Text = "6"
        LabelL7.Text = "7"
        LabelL8.Text = "8"
        LabelL9.Text = "9"
        LabelL10.Text = "10"
        LabelL11.Text = "11"
        LabelL12.Text = "12"
        LabelL13.Text = "13"
        LabelL14.Text = "14"
        LabelL15.Text = "15"
        LabelL16.Text = "16"
        LabelL17.Text = "17"
        LabelL18.Text = "18"
        LabelL19.Text = "19"
    End Sub
End Class
