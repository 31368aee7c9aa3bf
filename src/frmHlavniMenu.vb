Public Class frmHlavniMenu
    ''' <summary>
    ''' End stops the process at once, with no FormClosing events; with ControlBox off, this button
    ''' is the form's only close control.
    ''' </summary>
    Private Sub btnKonec_Click(sender As Object, e As EventArgs) Handles btnKonec.Click
        'konec aplikace
        End
    End Sub

    Private Sub btnMaterial_Click(sender As Object, e As EventArgs) Handles btnMaterial.Click
        'zobrazeni formu materiálu
        ZobrazChildForm(frmMaterial)
    End Sub

    Private Sub btnPalety_Click(sender As Object, e As EventArgs) Handles btnPalety.Click
        'zobrazeni formu palet
        ZobrazChildForm(frmPalety)
    End Sub

    Private Sub btnPrehMaterial_Click(sender As Object, e As EventArgs) Handles btnPrehMaterial.Click
        'zobrazeni formu prehled materialu na paletach
        ZobrazChildForm(frmPrehMat)
    End Sub
End Class
