''' <summary>
''' Lets the user enter a first name, surname, age and number, packs them into a 20-byte layout and
''' shows it offset by offset in two rows of labels. The key filters cap each name at five letters
''' and limit the two numeric boxes to digits without a typed leading zero. ButtonBigEndian checks
''' the boxes, stores them in CurrentRecord, fills CharBuffer, ByteEtà and ByteNumero, shows the B
''' row and locks input. Only after that is ButtonTrasf enabled, and its click copies the B row into
''' the L row unchanged and unlocks input.
''' </summary>
Public Class TransferForm
    Private Sub TransferForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clears the four boxes and leaves ButtonTrasf disabled, so a transfer can only follow a
        ' successful ButtonBigEndian click.
        TextBoxNome.Text = Nothing
        TextBoxCognome.Text = Nothing
        TextBoxEtà.Text = Nothing
        TextBoxNumero.Text = Nothing
        ButtonTrasf.Enabled = False
        ' Until a record is displayed, each label shows its own offset as its text.
        Numera_Label()
    End Sub
    Private Sub TextBoxNome_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxNome.KeyPress
        Dim KeyAscii As Short
        ' Below five characters, only ASCII letters (65-90, 97-122), backspace (8) and code 24 are
        ' kept, and any other key becomes Chr(0), which is how these handlers reject a key. At
        ' five characters only 8 and 24 pass, so the name holds at most five letters.
        If TextBoxNome.TextLength < 5 Then
            KeyAscii = Asc(e.KeyChar)
            If KeyAscii < 65 And KeyAscii <> 24 And KeyAscii <> 8 Then
                KeyAscii = 0
            ElseIf KeyAscii > 90 And KeyAscii < 97 Then
                KeyAscii = 0
            ElseIf KeyAscii > 122 Then
                KeyAscii = 0
            End If
            e.KeyChar = Chr(KeyAscii)
        Else
            If Asc(e.KeyChar) <> 24 And Asc(e.KeyChar) <> 8 Then e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub TextBoxCognome_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxCognome.KeyPress
        Dim KeyAscii As Short
        ' Same filter as TextBoxNome. With the name, one space and this surname the text is at
        ' most 11 characters, which fits CharBuffer offsets 0..11.
        If TextBoxCognome.TextLength < 5 Then
            KeyAscii = Asc(e.KeyChar)
            If KeyAscii < 65 And KeyAscii <> 24 And KeyAscii <> 8 Then
                KeyAscii = 0
            ElseIf KeyAscii > 90 And KeyAscii < 97 Then
                KeyAscii = 0
            ElseIf KeyAscii > 122 Then
                KeyAscii = 0
            End If
            e.KeyChar = Chr(KeyAscii)
        Else
            If Asc(e.KeyChar) <> 24 And Asc(e.KeyChar) <> 8 Then e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub TextBoxEtà_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxEtà.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' Only digits (48-57), 8 and 24 are accepted, with no length limit.
        If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 Then
            KeyAscii = 0
        ElseIf KeyAscii > 57 Then
            KeyAscii = 0
        End If
        ' A 0 typed into an empty box is rejected, so typed text never starts with zero.
        If e.KeyChar = "0" And TextBoxEtà.TextLength = 0 Then KeyAscii = 0
        e.KeyChar = Chr(KeyAscii)
    End Sub
    Private Sub TextBoxNumero_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxNumero.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 Then
            KeyAscii = 0
        ElseIf KeyAscii > 57 Then
            KeyAscii = 0
        End If
        ' Same rule as the age box.
        If e.KeyChar = "0" And TextBoxNumero.TextLength = 0 Then KeyAscii = 0
        e.KeyChar = Chr(KeyAscii)
    End Sub
    Private Sub ButtonBigEndian_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBigEndian.Click
        ' Text <> Nothing is False for an empty string, so an empty box stops the click here. Each
        ' field is stored in CurrentRecord before the next one is checked, so an early exit leaves
        ' the earlier fields updated. Both OK and Cancel on the message simply end the click.
        If TextBoxNome.Text <> Nothing Then
            CurrentRecord.Nome = TextBoxNome.Text
        Else
            MsgBox("Nome non inserito", MsgBoxStyle.OkCancel)
            Exit Sub
        End If
        If TextBoxCognome.Text <> Nothing Then
            CurrentRecord.Cognome = TextBoxCognome.Text
        Else
            MsgBox("Cognome non inserito", MsgBoxStyle.OkCancel)
            Exit Sub
        End If
        If TextBoxEtà.Text <> Nothing Then
            CurrentRecord.Età = TextBoxEtà.Text
        Else
            MsgBox("Età non inserito", MsgBoxStyle.OkCancel)
            Exit Sub
        End If
        If TextBoxNumero.Text <> Nothing Then
            CurrentRecord.Numero = TextBoxNumero.Text
        Else
            MsgBox("Numero non inserito", MsgBoxStyle.OkCancel)
            Exit Sub
        End If
        ' Locking the inputs keeps the boxes matching the B row until ButtonTrasf is clicked.
        TextBoxNome.Enabled = False
        TextBoxCognome.Enabled = False
        TextBoxEtà.Enabled = False
        TextBoxNumero.Enabled = False
        ButtonBigEndian.Enabled = False
        ButtonTrasf.Enabled = True
        ' These three must run before VisualizzaBigEndian, which only reads the arrays they fill.
        CalcolaCaratteri()
        CalcolaEtà()
        CalcolaNumero()
        VisualizzaBigEndian()
    End Sub
    Private Sub CalcolaCaratteri()
        ' Packs the name, one space and the surname into CharBuffer offsets 0..11 and pads the
        ' rest with the character 0. For Anna and Rossi: 0..3 Anna, 4 space, 5..9 Rossi, 10..11
        ' "0". With two five-letter parts, the padding loop runs only for offset 11.
        For i As Integer = 0 To TextBoxNome.TextLength - 1 Step 1
            CharBuffer(i) = TextBoxNome.Text.ElementAt(i)
        Next
        CharBuffer(TextBoxNome.TextLength) = " "
        For i As Integer = 0 To TextBoxCognome.TextLength - 1 Step 1
            CharBuffer(i + TextBoxNome.TextLength + 1) = TextBoxCognome.Text.ElementAt(i)
        Next
        For i As Integer = (TextBoxNome.TextLength + 1 + TextBoxCognome.TextLength) To 11 Step 1
            CharBuffer(i) = "0"
        Next
    End Sub
    Private Sub CalcolaEtà()
        Dim Bit(4, 8) As Integer
        Dim valore As Integer
        ' The text is converted to Integer implicitly, and a digit string beyond the Integer range
        ' raises an overflow exception. Because the box accepts only digits, valore is never
        ' negative, so repeated Mod 2 and \ 2 give its plain binary digits.
        valore = TextBoxEtà.Text
        ' Byte i takes bits 8i..8i+7 of valore, least significant first, and Bit(i, j) is bit j of
        ' byte i. For 300 the bytes are 44, 1, 0, 0.
        For i As Integer = 0 To 3 Step 1
            For j As Integer = 0 To 7 Step 1
                If valore <> 0 Then
                    Bit(i, j) = valore Mod 2
                    valore = valore \ 2
                Else
                    Bit(i, j) = 0
                End If
            Next
        Next
        ' Rebuilds each byte from its bits, so ByteEtà(0) ends up as the least significant byte.
        For j As Integer = 0 To 3 Step 1
            valore = 0
            For i As Integer = 0 To 7 Step 1
                ' 2 ^ i is a Double. The sum is converted back to Integer on assignment and stays
                ' within 0..255.
                valore += (2 ^ i) * Bit(j, i)
            Next
            ByteEtà(j) = valore
        Next
    End Sub
    ''' <summary>
    ''' Same split as CalcolaEtà, into ByteNumero, shown at offsets 16..19.
    ''' </summary>
    Private Sub CalcolaNumero()
        Dim Bit(4, 8) As Integer
        Dim valore As Integer
        ' Same conversion and range as the age. For 70000 the bytes are 112, 17, 1, 0.
        valore = TextBoxNumero.Text
        For i As Integer = 0 To 3 Step 1
            For j As Integer = 0 To 7 Step 1
                If valore <> 0 Then
                    Bit(i, j) = valore Mod 2
                    valore = valore \ 2
                Else
                    Bit(i, j) = 0
                End If
            Next
        Next
        For j As Integer = 0 To 3 Step 1
            valore = 0
            For i As Integer = 0 To 7 Step 1
                valore += (2 ^ i) * Bit(j, i)
            Next
            ByteNumero(j) = valore
        Next
    End Sub
    Private Sub VisualizzaBigEndian()
        ' Characters take one byte each here, so they are shown in buffer order with no
        ' reordering.
        LabelB0.Text = CharBuffer(0)
        LabelB1.Text = CharBuffer(1)
        LabelB2.Text = CharBuffer(2)
        LabelB3.Text = CharBuffer(3)
        LabelB4.Text = CharBuffer(4)
        LabelB5.Text = CharBuffer(5)
        LabelB6.Text = CharBuffer(6)
        LabelB7.Text = CharBuffer(7)
        LabelB8.Text = CharBuffer(8)
        LabelB9.Text = CharBuffer(9)
        LabelB10.Text = CharBuffer(10)
        LabelB11.Text = CharBuffer(11)
        ' ByteEtà(3) holds the most significant byte, so it goes to the lowest address of the word
        ' (offset 12). This is big-endian order.
        LabelB12.Text = ByteEtà(3)
        LabelB13.Text = ByteEtà(2)
        LabelB14.Text = ByteEtà(1)
        LabelB15.Text = ByteEtà(0)
        ' The number word follows the same order, so 70000 shows as 0, 1, 17, 112 at offsets
        ' 16..19.
        LabelB16.Text = ByteNumero(3)
        LabelB17.Text = ByteNumero(2)
        LabelB18.Text = ByteNumero(1)
        LabelB19.Text = ByteNumero(0)
    End Sub
    Private Sub ButtonTrasf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTrasf.Click
        ' Re-enabling the inputs lets a new record be entered. The boxes keep their text, and the
        ' B row keeps its values until the next ButtonBigEndian click.
        ButtonTrasf.Enabled = False
        ButtonBigEndian.Enabled = True
        TextBoxNome.Enabled = True
        TextBoxCognome.Enabled = True
        TextBoxEtà.Enabled = True
        TextBoxNumero.Enabled = True
        VisualizzaTrasferimento()
    End Sub
    Private Sub VisualizzaTrasferimento()
        ' Copies each B label into the L label at the same offset, so the L row shows the bytes in
        ' the same order as the B row.
        LabelL0.Text = LabelB0.Text
        LabelL1.Text = LabelB1.Text
        LabelL2.Text = LabelB2.Text
        LabelL3.Text = LabelB3.Text
        LabelL4.Text = LabelB4.Text
        LabelL5.Text = LabelB5.Text
        LabelL6.Text = LabelB6.Text
        LabelL7.Text = LabelB7.Text
        LabelL8.Text = LabelB8.Text
        LabelL9.Text = LabelB9.Text
        LabelL10.Text = LabelB10.Text
        LabelL11.Text = LabelB11.Text
        LabelL12.Text = LabelB12.Text
        LabelL13.Text = LabelB13.Text
        LabelL14.Text = LabelB14.Text
        LabelL15.Text = LabelB15.Text
        LabelL16.Text = LabelB16.Text
        LabelL17.Text = LabelB17.Text
        LabelL18.Text = LabelB18.Text
        LabelL19.Text = LabelB19.Text
    End Sub
    Private Sub Numera_Label()
        ' This runs only from Load, so the offset numbers show only until the first record is
        ' displayed. Later clicks overwrite these labels.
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
