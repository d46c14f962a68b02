<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each window as the program joins it: a button of the main window opens it, then the test
''' fills its boxes, presses its buttons and reads its cells.
''' </summary>
Public Class FinestreTest
    Implements IDisposable

    ''' <summary>
    ''' Bytes 0..11 as CalcolaCaratteri builds them for "Anna" and "Rossi": 4 + 1 + 5 = 10
    ''' characters fill offsets 0..9, so the "0" padding covers only offsets 10 and 11.
    ''' </summary>
    Private Const Caratteri As String = "A|n|n|a| |R|o|s|s|i|0|0"

    ''' <summary>
    ''' Every call builds and shows a new main window, so the target window is always reached
    ''' through its launching button, as a user reaches it.
    ''' </summary>
    Private Shared Function Apri(Of T As Form)(bottone As Func(Of FormPrincipale, Button)) As T
        Dim principale As New FormPrincipale()
        principale.Show()
        bottone(principale).PerformClick()
        ' Single throws unless exactly one open form has type T, which holds because Dispose
        ' closes every form after each test.
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    Private Shared Function Casella(f As Form, nome As String) As Control
        ' The search covers nested containers too, and Single fails the test if the name is
        ' missing or repeated.
        Return f.Controls.Find(nome, True).Single()
    End Function

    Private Shared Sub Compila(f As Form, nome As String, cognome As String, età As String, numero As String)
        Casella(f, "TextBoxNome").Text = nome
        Casella(f, "TextBoxCognome").Text = cognome
        Casella(f, "TextBoxEtà").Text = età
        Casella(f, "TextBoxNumero").Text = numero
    End Sub

    ''' <summary>The texts of cells da to a of grid "B" or "L", joined by "|".</summary>
    Private Shared Function Celle(f As Form, griglia As String, da As Integer, a As Integer) As String
        ' Range takes a count, so a - da + 1 makes both ends inclusive: cells 12 to 19 give 8
        ' texts.
        Return String.Join("|", Enumerable.Range(da, a - da + 1).Select(Function(i) Casella(f, "Label" & griglia & i).Text))
    End Function

    <Fact>
    Public Sub BigLittleMostraUnaCellaAdOgniContinua()
        Dim f = Apri(Of BigEndianForm)(Function(p) p.BigLittle)
        Compila(f, "Anna", "Rossi", "300", "260")
        ' After two presses, cell 0 holds "A" and cell 1 still shows its offset, so the test
        ' expects the first press to fill no cell.
        f.Start.PerformClick()
        f.Start.PerformClick()
        Assert.Equal("A|1", Celle(f, "B", 0, 1))
        For i = 1 To 19
            f.Start.PerformClick()
        Next
        Assert.Equal(Caratteri, Celle(f, "B", 0, 11))
        Assert.Equal(Caratteri, Celle(f, "L", 0, 11))
        ' 300 = 1 * 256 + 44 and 260 = 1 * 256 + 4, so in big-endian order each word's most
        ' significant byte comes first.
        Assert.Equal("0|0|1|44|0|0|1|4", Celle(f, "B", 12, 19))
        Assert.Equal("44|1|0|0|4|1|0|0", Celle(f, "L", 12, 19))
        ' This press follows the twentieth cell, and the test expects the window to return to its
        ' starting state.
        f.Start.PerformClick()
        Assert.Equal("Start!", f.Start.Text)
        Assert.Equal("0|1|2", Celle(f, "L", 0, 2))
        Assert.True(f.TextBoxNome.Enabled)
    End Sub

    <Fact>
    Public Sub TrasferimentoCopiaByteAByte()
        Dim f = Apri(Of TransferForm)(Function(p) p.Trasf)
        Compila(f, "Anna", "Rossi", "300", "260")
        f.ButtonBigEndian.PerformClick()
        Assert.Equal(Caratteri & "|0|0|1|44|0|0|1|4", Celle(f, "B", 0, 19))
        f.ButtonTrasf.PerformClick()
        ' VisualizzaTrasferimento copies cell n to cell n, so both grids hold the same texts.
        Assert.Equal(Celle(f, "B", 0, 19), Celle(f, "L", 0, 19))
    End Sub

    <Fact>
    Public Sub TrasferimentoEInversione()
        Dim f = Apri(Of TransferInversionForm)(Function(p) p.TraInv)
        Compila(f, "Anna", "Rossi", "300", "260")
        f.ButtonTrasf.PerformClick()
        ' Each four-byte word is reversed, the characters included: "Anna", " Ros" and "si00"
        ' become "annA", "soR " and "00is".
        Assert.Equal("a|n|n|A|s|o|R| |0|0|i|s|44|1|0|0|4|1|0|0", Celle(f, "B", 0, 19))
        f.ButtonInv.PerformClick()
        Assert.Equal(Celle(f, "B", 0, 19), Celle(f, "L", 0, 19))
    End Sub

    <Fact>
    Public Sub SoluzioneInverteSoloGliInteri()
        Dim f = Apri(Of EndianConverterForm)(Function(p) p.Sol)
        Compila(f, "Anna", "Rossi", "300", "260")
        f.ButtonBigEndian.PerformClick()
        f.ButtonTrasf.PerformClick()
        Assert.Equal(Caratteri & "|0|0|1|44|0|0|1|4", Celle(f, "B", 0, 19))
        ' Only offsets 12..19 change between the grids, and the twelve character bytes stay in
        ' place.
        Assert.Equal(Caratteri & "|44|1|0|0|4|1|0|0", Celle(f, "L", 0, 19))
    End Sub

    ''' <summary>Presses the button and returns the text of the message box it shows, closing it.</summary>
    Private Shared Function Messaggio(bottone As Button) As String
        Dim testo As String = Nothing
        ' The message box blocks PerformClick inside its own modal loop, and this timer's Tick
        ' still runs on the UI thread during that loop, so it can read and close the box.
        Using orologio As New Timer With {.Interval = 50}
            AddHandler orologio.Tick,
                Sub()
                    Dim finestra = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.GetType().Name = "MessageBoxForm")
                    ' Until the box exists, the tick returns and tries again 50 ms later. If no
                    ' box ever appears, testo stays Nothing.
                    If finestra Is Nothing Then Return
                    ' Mono's message box keeps its text in this field.
                    testo = finestra.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(finestra)
                    finestra.Close()
                End Sub
            orologio.Start()
            bottone.PerformClick()
        End Using
        Return testo
    End Function

    <Fact>
    Public Sub UnaCasellaVuotaFermaIlCalcolo()
        Dim big = Apri(Of BigEndianForm)(Function(p) p.BigLittle)
        Compila(big, "", "Rossi", "300", "260")
        Assert.Equal("Nome non inserito", Messaggio(big.Start))
        Assert.Equal("Start!", big.Start.Text)

        Dim trasf = Apri(Of TransferForm)(Function(p) p.Trasf)
        Compila(trasf, "Anna", "", "300", "260")
        Assert.Equal("Cognome non inserito", Messaggio(trasf.ButtonBigEndian))
        ' The handler exits before it enables the transfer button, so a rejected click leaves the
        ' button disabled.
        Assert.False(trasf.ButtonTrasf.Enabled)

        Dim inv = Apri(Of TransferInversionForm)(Function(p) p.TraInv)
        Compila(inv, "Anna", "Rossi", "", "260")
        Assert.Equal("Età non inserito", Messaggio(inv.ButtonTrasf))
        Assert.False(inv.ButtonInv.Enabled)

        Dim sol = Apri(Of EndianConverterForm)(Function(p) p.Sol)
        Compila(sol, "Anna", "Rossi", "300", "")
        Assert.Equal("Numero non inserito", Messaggio(sol.ButtonBigEndian))
        Assert.False(sol.ButtonTrasf.Enabled)

        ' No window has locked its inputs or filled a cell, so offsets still label the grid.
        For Each f As Form In {big, trasf, inv, sol}
            Assert.Equal("0|1|2|3", Celle(f, "L", 0, 3))
            Assert.True(Casella(f, "TextBoxNome").Enabled)
        Next
    End Sub

    ''' <summary>Raises KeyPress on the box itself and returns the key that the form lets through.</summary>
    Private Shared Function Premi(f As Form, nome As String, tasto As Char) As Char
        Dim e As New KeyPressEventArgs(tasto)
        ' OnKeyPress is protected, so reflection raises KeyPress on the box. The form's handler
        ' can then rewrite e.KeyChar, and Chr(0) means the key was refused.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Casella(f, nome), {e})
        Return e.KeyChar
    End Function

    ''' <summary>Types the text into the box one WM_CHAR at a time, as the keyboard does.</summary>
    Private Shared Sub Digita(f As Form, nome As String, testo As String)
        Dim campo = Casella(f, nome)
        For Each c In testo
            ' Unlike Premi, sending &H102 through WndProc lets the box insert each accepted
            ' character. Reading Handle creates the window handle first if it doesn't exist.
            GetType(TextBox).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(campo, {Message.Create(campo.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
        Next
    End Sub

    <Fact>
    Public Sub IFiltriDeiTastiTengonoSoloLettereECifre()
        For Each f As Form In {Apri(Of BigEndianForm)(Function(p) p.BigLittle), Apri(Of TransferForm)(Function(p) p.Trasf),
                               Apri(Of TransferInversionForm)(Function(p) p.TraInv), Apri(Of EndianConverterForm)(Function(p) p.Sol)}
            Assert.Equal("a"c, Premi(f, "TextBoxNome", "a"c))
            ' "1" is code 49, below 65, so the name filter turns it into 0.
            Assert.Equal(ChrW(0), Premi(f, "TextBoxNome", "1"c))
            Casella(f, "TextBoxCognome").Text = "Rossi"
            ' "Rossi" puts the surname at the limit of 5, where only 8 and 24 pass.
            Assert.Equal(ChrW(0), Premi(f, "TextBoxCognome", "x"c))
            Assert.Equal(ChrW(8), Premi(f, "TextBoxCognome", ChrW(8)))
            Assert.Equal("3"c, Premi(f, "TextBoxEtà", "3"c))
            Assert.Equal(ChrW(0), Premi(f, "TextBoxEtà", "a"c))
            ' A "0" typed into an empty box is refused as a leading zero.
            Assert.Equal(ChrW(0), Premi(f, "TextBoxNumero", "0"c))
            ' Past 9 digits the value would leave the Integer range.
            Digita(f, "TextBoxEtà", "99999999999")
            Digita(f, "TextBoxNumero", "99999999999")
            Assert.Equal("999999999|999999999", Casella(f, "TextBoxEtà").Text & "|" & Casella(f, "TextBoxNumero").Text)
        Next
    End Sub

    ''' <summary>
    ''' Closing the forms here keeps each test's OfType search free of earlier windows. ToList takes
    ''' a copy first because closing a form changes OpenForms.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub
End Class
