Public Class FormPrincipale

    Private Sub BigLittle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BigLittle.Click
        ' Only this handler sets num, to -1, before showing BL; the other three buttons leave num
        ' unchanged.
        num = -1
        BL.Show()

    End Sub

    Private Sub Trasf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Trasf.Click
        T.Show()
    End Sub

    Private Sub TraInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TraInv.Click
        TI.Show()

    End Sub


    Private Sub Sol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sol.Click
        S.Show()
    End Sub
End Class
