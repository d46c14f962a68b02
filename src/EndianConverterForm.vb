''' <summary>
''' Collects a name, a surname, an age and a number and lays them out as a 20-byte record in
''' big-endian order on the B labels. It then copies that record to the L labels in little-endian
''' order. The KeyPress handlers limit what each box accepts. The Big-endian button checks the boxes
''' and runs CalcolaCaratteri, CalcolaEtà, CalcolaNumero and VisualizzaBigEndian in turn, passing
''' data through CharBuffer, ByteEtà and ByteNumero. The transfer button works only from the B label
''' texts, and the two buttons are enabled alternately, so a transfer can only follow a completed
''' big-endian layout.
''' </summary>
Public Class EndianConverterForm

    ''' <summary>
    ''' Clears the boxes and keeps the transfer button off until a big-endian layout exists.
    ''' </summary>
    Private Sub EndianConverterForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Inizializzazione
        TextBoxNome.Text = Nothing
        TextBoxCognome.Text = Nothing
        TextBoxEtà.Text = Nothing
        TextBoxNumero.Text = Nothing
        ButtonTrasf.Enabled = False
        'Numerazione delle label
        Numera_Label()
    End Sub

    Private Sub TextBoxNome_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxNome.KeyPress
        ' Letters are accepted only while the box holds fewer than 5 characters, so a name fills
        ' at most 5 cells. Backspace is let through at any length so the text can still be
        ' shortened.
        If TextBoxNome.TextLength < 5 Or e.KeyChar = ChrW(8) Then
            Dim KeyAscii As Int16 = Asc(e.KeyChar)
            ' Codes below 65, from 91 to 96 and above 122 are replaced by code 0, leaving only A
            ' to Z and a to z plus the codes 8 and 24.
            If KeyAscii < 65 And KeyAscii <> 24 And KeyAscii <> 8 Then
                KeyAscii = 0
            ElseIf KeyAscii > 90 And KeyAscii < 97 Then
                KeyAscii = 0
            ElseIf KeyAscii > 122 Then
                KeyAscii = 0
            End If
            e.KeyChar = Chr(KeyAscii)
        Else
            ' Once 5 characters are present, any other key is blanked out.
            e.KeyChar = Nothing
        End If
    End Sub
    Private Sub TextBoxCognome_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxCognome.KeyPress
        ' Same filter as the name box, so name, space and surname together fit in the 12 character
        ' cells 0 to 11.
        If TextBoxCognome.TextLength < 5 Or e.KeyChar = ChrW(8) Then
            Dim KeyAscii As Int16 = Asc(e.KeyChar)
            If KeyAscii < 65 And KeyAscii <> 24 And KeyAscii <> 8 Then
                KeyAscii = 0
            ElseIf KeyAscii > 90 And KeyAscii < 97 Then
                KeyAscii = 0
            ElseIf KeyAscii > 122 Then
                KeyAscii = 0
            End If
            e.KeyChar = Chr(KeyAscii)
        Else
            e.KeyChar = Nothing
        End If
    End Sub

    Private Sub TextBoxEtà_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxEtà.KeyPress
            Dim KeyAscii As Int16 = Asc(e.KeyChar)
            ' Only the digits 0 to 9 (codes 48 to 57) and the codes 8 and 24 survive; anything
            ' else becomes code 0.
            If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 Then
                KeyAscii = 0
            ElseIf KeyAscii > 57 Then
                KeyAscii = 0
            End If
        ' A zero typed into an empty box is refused, so the value never starts with a leading
        ' zero.
        If e.KeyChar = "0" And TextBoxEtà.TextLength = 0 Then
            KeyAscii = 0
        End If
        e.KeyChar = Chr(KeyAscii)
    End Sub
    Private Sub TextBoxNumero_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxNumero.KeyPress
        Dim KeyAscii As Int16 = Asc(e.KeyChar)
        If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 Then
            KeyAscii = 0
        ElseIf KeyAscii > 57 Then
            KeyAscii = 0
        End If
        ' Same digit filter and leading-zero rule as the age box.
        If e.KeyChar = "0" And TextBoxNumero.TextLength = 0 Then
            KeyAscii = 0
        End If
        e.KeyChar = Chr(KeyAscii)
    End Sub

    Private Sub ButtonBigEndian_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBigEndian.Click
        'Assegnamento campi editabili alle variabili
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
        'Dopo la pressione del tasto Big-endian saranno disattivati i campi editabili utente ed attivato il pulsante Trasferimento
        TextBoxNome.Enabled = False
        TextBoxCognome.Enabled = False
        TextBoxEtà.Enabled = False
        TextBoxNumero.Enabled = False
        ButtonTrasf.Enabled = True
        ButtonBigEndian.Enabled = False

        'Richiamo dei metodi di visualizzazione big endian
        CalcolaCaratteri()
        CalcolaEtà()
        CalcolaNumero()
        VisualizzaBigEndian()
    End Sub

    ''' <summary>
    ''' Fills cells 0 to 11 with the name, one space, the surname, then "0" characters up to cell
    ''' 11. With Ada and Rossi the cells are A d a, space, R o s s i, 0, 0, 0.
    ''' </summary>
    Private Sub CalcolaCaratteri()
        'Inserimento stringa di caratteri in CharBuffer
        
            For J As Integer = 0 To TextBoxNome.TextLength - 1 Step 1
                CharBuffer(J) = TextBoxNome.Text.ElementAt(J)
            Next
            ' The separator sits right after the name, so the surname starts at the name length
            ' plus 1.
            CharBuffer(TextBoxNome.TextLength) = " "
            For J As Integer = 0 To TextBoxCognome.TextLength - 1 Step 1
                CharBuffer((J + TextBoxNome.TextLength) + 1) = TextBoxCognome.Text.ElementAt(J)
            Next
            ' Padding uses the character "0", not a zero byte. When both parts have 5 letters,
            ' only cell 11 is padded.
            For J As Integer = TextBoxNome.TextLength + 1 + TextBoxCognome.TextLength To 11 Step 1
                CharBuffer(J) = "0"
            Next
    End Sub

    ''' <summary>
    ''' Splits the age into 32 bits, least significant first, and rebuilds them into four bytes with
    ''' ByteEtà(0) as the lowest byte. The array order itself is not big-endian; the display step
    ''' reverses it.
    ''' </summary>
    Private Sub CalcolaEtà()
        'Trasformazione numero intero Età in binario
        Dim valore As Integer, u As Integer, Bit(4, 8) As Integer
        ' The text is converted implicitly. The digit boxes take at most 9 digits, so the value
        ' stays inside the Integer range.
        valore = (TextBoxEtà.Text)
        ' Row W of Bit holds bits 8W to 8W+7. Once the value reaches 0, the remaining bits are set
        ' to 0.
        For W As Integer = 0 To 3 Step 1
            For u = 0 To 7 Step 1
                If valore <> 0 Then
                    Bit(W, u) = valore Mod 2
                    valore = valore \ 2
                Else
                    Bit(W, u) = 0
                End If
            Next
        Next
        '    Passaggio da binario a big-endian Età
        For W As Integer = 0 To 3 Step 1
            valore = 0
            For u = 0 To 7
                ' Weighting bit u by 2^u turns each row back into a byte value from 0 to 255.
                valore = valore + 2 ^ u * Bit(W, u)
            Next
            ByteEtà(W) = valore
        Next
    End Sub

    ''' <summary>
    ''' Same 32-bit split as CalcolaEtà. For 70000 = 1*65536 + 17*256 + 112, ByteNumero ends up as
    ''' 112, 17, 1, 0, shown in cells 16 to 19 as 0, 1, 17, 112.
    ''' </summary>
    Private Sub CalcolaNumero()
        'Trasformazione numero intero Numero in binario
        Dim valore As Integer, u As Integer, Bit(4, 8) As Integer
        valore = (TextBoxNumero.Text)
        For W As Integer = 0 To 3 Step 1
            For u = 0 To 7 Step 1
                If valore <> 0 Then
                    Bit(W, u) = valore Mod 2
                    valore = valore \ 2
                Else
                    Bit(W, u) = 0
                End If
            Next
        Next
        'Passaggio da binario a big-endian Numero
        For W As Integer = 0 To 3 Step 1
            valore = 0
            For u = 0 To 7
                valore = valore + 2 ^ u * Bit(W, u)
            Next
            ByteNumero(W) = valore
        Next
    End Sub

    Private Sub VisualizzaBigEndian()
        'Visualizzazione della rappresentazione big-endian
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

        ' ByteEtà(0) holds the lowest byte, so ByteEtà(3) goes at address 12 to put the most
        ' significant byte first. For example, age 300 shows as 0, 0, 1, 44 in cells 12 to 15.
        LabelB12.Text = ByteEtà(3)
        LabelB13.Text = ByteEtà(2)
        LabelB14.Text = ByteEtà(1)
        LabelB15.Text = ByteEtà(0)

        ' The number uses the same reversed order as the age, with the most significant byte at
        ' address 16.
        LabelB16.Text = ByteNumero(3)
        LabelB17.Text = ByteNumero(2)
        LabelB18.Text = ByteNumero(1)
        LabelB19.Text = ByteNumero(0)
    End Sub
    
    Private Sub ButtonTrasferimento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTrasf.Click
        ButtonBigEndian.Enabled = True
        ButtonTrasf.Enabled = False
        TextBoxNome.Enabled = True
        TextBoxCognome.Enabled = True
        TextBoxEtà.Enabled = True
        TextBoxNumero.Enabled = True
        VisualizzaSoluzione()
    End Sub

    ''' <summary>
    ''' Relies on VisualizzaBigEndian having run, because it copies from the B labels rather than
    ''' the buffers.
    ''' </summary>
    Private Sub VisualizzaSoluzione()
        'Visualizzazione della rappresentazione little-endian da big-endian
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

        ' Each 4-byte integer is reversed within its own group, so address 12 takes the byte from
        ' 15 and the lowest byte comes first. For age 300, cells 12 to 15 become 44, 1, 0, 0.
        LabelL12.Text = LabelB15.Text
        LabelL13.Text = LabelB14.Text
        LabelL14.Text = LabelB13.Text
        LabelL15.Text = LabelB12.Text

        LabelL16.Text = LabelB19.Text
        LabelL17.Text = LabelB18.Text
        LabelL18.Text = LabelB17.Text
        LabelL19.Text = LabelB16.Text

    End Sub

    ''' <summary>
    ''' Each label shows its own address as placeholder text. The B labels keep it until the first
    ''' big-endian layout replaces it, and the L labels until the first transfer.
    ''' </summary>
    Private Sub Numera_Label()

        'Visualizzazione numerazione 0 - 19 delle label presente nella form 
        'Numerazione label Big-endian 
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
        'Numerazione label Little-endian 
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
