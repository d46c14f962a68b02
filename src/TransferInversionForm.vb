''' <summary>
''' Shows how a record of two short names, an age and a number is laid out as twenty bytes, and how
''' those bytes read once the order within each four-byte group is swapped. Key filters limit each
''' box to letters or digits. The transfer button copies the boxes into CurrentRecord, packs the
''' text into CharBuffer, splits the two numbers into ByteEtà and ByteNumero, and writes them to the
''' LabelB row. The inversion button copies that row into the LabelL row, whose addresses run the
''' other way within each group. The two buttons alternate: transfer locks the inputs and enables
''' inversion, and inversion unlocks them again.
''' </summary>
Public Class TransferInversionForm
    Private Sub TransferInversionForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBoxNome.Text = vbNullString
        TextBoxCognome.Text = vbNullString
        TextBoxEtà.Text = vbNullString
        TextBoxNumero.Text = vbNullString
        ButtonInv.Enabled = False
        ' Writes the address captions into both label rows; they stay until the first transfer or
        ' inversion overwrites them.
        Numera_Label()
    End Sub
    Private Sub TextBoxNome_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxNome.KeyPress
        Dim KeyAscii As Int16
        ' Only letters pass: codes 65–90 and 97–122, plus 8 (backspace) and 24 (Ctrl+X). Any other
        ' key becomes Chr(0) and is not typed. From five characters on, only 8 and 24 pass, so the
        ' name and the surname fit the 12-character buffer together.
        If TextBoxNome.TextLength < 5 Then
            KeyAscii = Asc(e.KeyChar)
            If KeyAscii < 65 And KeyAscii <> 24 And KeyAscii <> 8 Then KeyAscii = 0
            If KeyAscii > 90 And KeyAscii < 97 Then KeyAscii = 0
            If KeyAscii > 122 Then KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        Else
            If Asc(e.KeyChar) <> 24 And Asc(e.KeyChar) <> 8 Then e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub TextBoxCognome_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxCognome.KeyPress
        Dim KeyAscii As Int16
        ' Same filter as the name box, with the same five-letter limit.
        If TextBoxCognome.TextLength < 5 Then
            KeyAscii = Asc(e.KeyChar)
            If KeyAscii < 65 And KeyAscii <> 24 And KeyAscii <> 8 Then KeyAscii = 0
            If KeyAscii > 90 And KeyAscii < 97 Then KeyAscii = 0
            If KeyAscii > 122 Then KeyAscii = 0
            e.KeyChar = Chr(KeyAscii)
        Else
            If Asc(e.KeyChar) <> 24 And Asc(e.KeyChar) <> 8 Then e.KeyChar = Chr(0)
        End If
    End Sub
    Private Sub TextBoxEtà_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxEtà.KeyPress
        Dim KeyAscii As Int16 = Asc(e.KeyChar)
        ' Digits 48–57 pass, plus 8 and 24. A 0 typed into an empty box is rejected, so the text
        ' never starts with a zero.
        If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 Then KeyAscii = 0
        If KeyAscii > 57 Then KeyAscii = 0
        If e.KeyChar = "0" And TextBoxEtà.TextLength = 0 Then KeyAscii = 0
        e.KeyChar = Chr(KeyAscii)
    End Sub
    Private Sub TextBoxNumero_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxNumero.KeyPress
        Dim KeyAscii As Int16 = Asc(e.KeyChar)
        ' Same digit filter as the age box.
        If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 Then KeyAscii = 0
        If KeyAscii > 57 Then KeyAscii = 0
        If e.KeyChar = "0" And TextBoxNumero.TextLength = 0 Then KeyAscii = 0
        e.KeyChar = Chr(KeyAscii)
    End Sub
    Private Sub ButtonTrasf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTrasf.Click
        ' The checks run in order and stop at the first empty box, but each field already stored
        ' in CurrentRecord stays set.
        If TextBoxNome.Text <> vbNullString Then CurrentRecord.Nome = TextBoxNome.Text Else MsgBox("Nome non inserito", MsgBoxStyle.OkCancel) : Exit Sub
        If TextBoxCognome.Text <> vbNullString Then CurrentRecord.Cognome = TextBoxCognome.Text Else MsgBox("Cognome non inserito", MsgBoxStyle.OkCancel) : Exit Sub
        If TextBoxEtà.Text <> vbNullString Then CurrentRecord.Età = TextBoxEtà.Text Else MsgBox("Età non inserito", MsgBoxStyle.OkCancel) : Exit Sub
        If TextBoxNumero.Text <> vbNullString Then CurrentRecord.Numero = TextBoxNumero.Text Else MsgBox("Numero non inserito", MsgBoxStyle.OkCancel) : Exit Sub
        ' Locking the inputs keeps the boxes matching the bytes on show until inversion unlocks
        ' them.
        TextBoxNome.Enabled = False : TextBoxCognome.Enabled = False : TextBoxEtà.Enabled = False : TextBoxNumero.Enabled = False : ButtonInv.Enabled = True : ButtonTrasf.Enabled = False
        ' These three steps must run before VisualizzaTrasferimento, which only reads the buffers
        ' they fill.
        CalcolaCaratteri() : CalcolaEtà() : CalcolaNumero()
        VisualizzaTrasferimento()
    End Sub
    Private Sub CalcolaCaratteri()
        ' Layout: the name from index 0, one space, the surname, then "0" up to index 11. "Anna"
        ' and "Rossi" give Anna at 0–3, the space at 4, Rossi at 5–9 and "0" at 10 and 11.
        For I = 0 To TextBoxNome.TextLength - 1
            CharBuffer(I) = TextBoxNome.Text.ElementAt(I)
        Next
        CharBuffer(TextBoxNome.TextLength) = " "
        For I = 0 To TextBoxCognome.TextLength - 1
            CharBuffer(I + TextBoxNome.TextLength + 1) = TextBoxCognome.Text.ElementAt(I)
        Next
        ' With two five-letter names the loop starts at 11, so only index 11 gets "0".
        For I = TextBoxNome.TextLength + 1 + TextBoxCognome.TextLength To 11
            CharBuffer(I) = "0"
        Next
    End Sub
    Private Sub CalcolaEtà()
        Dim TempBit(4, 8) As Integer
        ' The box takes at most 9 digits, so CInt stays inside the Integer range.
        Dim TempInt As Integer = CInt(TextBoxEtà.Text)
        For I = 0 To 3
            For J = 0 To 7
                If TempInt <> Nothing Then
                    TempBit(I, J) = TempInt Mod 2
                    TempInt = TempInt \ 2
                Else
                    TempBit(I, J) = 0
                End If
            Next
        Next
        ' Rebuilds each group of eight bits into a byte value. 2 ^ J gives a Double, which is
        ' converted back to Integer on each assignment.
        For I = 0 To 3
            TempInt = 0
            For J = 0 To 7
                TempInt = TempInt + (2 ^ J) * TempBit(I, J)
            Next
            ' ByteEtà(0) is the low byte: 300 gives 44, 1, 0, 0.
            ByteEtà(I) = TempInt
        Next
    End Sub
    Private Sub CalcolaNumero()
        Dim TempBit(4, 8) As Integer
        Dim TempInt As Integer = CInt(TextBoxNumero.Text)
        ' Same 32-bit split as CalcolaEtà.
        For I = 0 To 3
            For J = 0 To 7
                If TempInt <> Nothing Then
                    TempBit(I, J) = TempInt Mod 2
                    TempInt = TempInt \ 2
                Else
                    TempBit(I, J) = 0
                End If
            Next
        Next
        For I = 0 To 3
            TempInt = 0
            For J = 0 To 7
                TempInt = TempInt + (2 ^ J) * TempBit(I, J)
            Next
            ' 1000 gives ByteNumero 232, 3, 0, 0.
            ByteNumero(I) = TempInt
        Next
    End Sub
    Private Sub VisualizzaTrasferimento()
        ' Character n goes to address n: CharBuffer(0) goes to LabelB3, at address 0. ByteEtà(0) and
        ' ByteNumero(0) are low bytes and go to addresses 15 and 19, which is the big-endian order.
        LabelB0.Text = CharBuffer(3) : LabelB1.Text = CharBuffer(2) : LabelB2.Text = CharBuffer(1) : LabelB3.Text = CharBuffer(0) : LabelB4.Text = CharBuffer(7) : LabelB5.Text = CharBuffer(6) : LabelB6.Text = CharBuffer(5) : LabelB7.Text = CharBuffer(4) : LabelB8.Text = CharBuffer(11) : LabelB9.Text = CharBuffer(10) : LabelB10.Text = CharBuffer(9) : LabelB11.Text = CharBuffer(8)
        LabelB12.Text = ByteEtà(0) : LabelB13.Text = ByteEtà(1) : LabelB14.Text = ByteEtà(2) : LabelB15.Text = ByteEtà(3)
        ' With 1000, the row reads 232 at address 19 and 3 at address 18.
        LabelB16.Text = ByteNumero(0) : LabelB17.Text = ByteNumero(1) : LabelB18.Text = ByteNumero(2) : LabelB19.Text = ByteNumero(3)
    End Sub
    Private Sub ButtonInversione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInv.Click
        ' Restores the state from before the transfer so the next record can be entered. ButtonInv
        ' goes off, so inversion runs once per transfer.
        ButtonTrasf.Enabled = True : ButtonInv.Enabled = False : TextBoxNome.Enabled = True : TextBoxCognome.Enabled = True : TextBoxEtà.Enabled = True : TextBoxNumero.Enabled = True
        VisualizzaInversione()
    End Sub
    Private Sub VisualizzaInversione()
        ' Copying index by index moves each value to the mirrored address. LabelB0 sits at address
        ' 3 but LabelL0 at address 0, so each group's bytes are reversed. With 1000, the value 232
        ' moves from address 19 to 16.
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
        ' The captions are addresses: in the LabelB row they count down within each group of four,
        ' and in the LabelL row they count up. VisualizzaInversione depends on this pairing.
        LabelB0.Text = "3" : LabelB1.Text = "2" : LabelB2.Text = "1" : LabelB3.Text = "0" : LabelB4.Text = "7" : LabelB5.Text = "6" : LabelB6.Text = "5" : LabelB7.Text = "4" : LabelB8.Text = "11" : LabelB9.Text = "10" : LabelB10.Text = "9" : LabelB11.Text = "8"
        LabelB12.Text = "15" : LabelB13.Text = "14" : LabelB14.Text = "13" : LabelB15.Text = "12"
        LabelB16.Text = "19" : LabelB17.Text = "18" : LabelB18.Text = "17" : LabelB19.Text = "16"
        LabelL0.Text = "0" : LabelL1.Text = "1" : LabelL2.Text = "2" : LabelL3.Text = "3" : LabelL4.Text = "4" : LabelL5.Text = "5" : LabelL6.Text = "6" : LabelL7.Text = "7" : LabelL8.Text = "8" : LabelL9.Text = "9" : LabelL10.Text = "10" : LabelL11.Text = "11"
        LabelL12.Text = "12" : LabelL13.Text = "13" : LabelL14.Text = "14" : LabelL15.Text = "15"
        LabelL16.Text = "16" : LabelL17.Text = "17" : LabelL18.Text = "18" : LabelL19.Text = "19"
    End Sub
End Class
