''' <summary>
''' Opens each of the three forms from the main menu and closes it with its own button, twice over,
''' so that a form closed once must open again with its data; the one material each form shows
''' proves it loaded.
''' </summary>
Public Class MenuTests
    Inherits TestFormularu

    <Fact>
    Public Sub Tlacitka_otevrou_formulare_i_znovu_po_zavreni()
        Material(1, "Šroub")
        For i = 1 To 2
            Assert.Equal(1, Otevri(Of frmMaterial)(Menu.btnMaterial).dgvMaterial.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
            Application.OpenForms.OfType(Of frmMaterial).Single().btnZavri.PerformClick()
            Assert.Equal(1, Otevri(Of frmPalety)(Menu.btnPalety).DsData.tblMaterial.Rows.Count)
            Application.OpenForms.OfType(Of frmPalety).Single().btnZavri.PerformClick()
            Assert.Equal("Šroub", Otevri(Of frmPrehMat)(Menu.btnPrehMaterial).tbNazevMat.Text)
            Application.OpenForms.OfType(Of frmPrehMat).Single().btnZavrit.PerformClick()
            ' After each round only the main menu is open.
            Assert.Equal({"frmHlavniMenu"}, Application.OpenForms.Cast(Of Form).Select(Function(f) f.Name))
        Next
    End Sub
End Class
