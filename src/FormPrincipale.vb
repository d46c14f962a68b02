Public Class FormPrincipale

    Private Sub BigLittle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BigLittle.Click
        ' Only this handler sets num, to -1, before showing BigEndianForm; the other three buttons
        ' leave num unchanged.
        num = -1
        BigEndianForm.Show()

    End Sub

    Private Sub Trasf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Trasf.Click
        TransferForm.Show()
    End Sub

    Private Sub TraInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TraInv.Click
        TransferInversionForm.Show()

    End Sub


    Private Sub Sol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sol.Click
        EndianConverterForm.Show()
    End Sub
End Class
