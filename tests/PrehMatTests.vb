''' <summary>
''' Checks frmPrehMat against two materials, the first with two pallets of 40 and 25. It must show
''' the current material with its pallets and their sum, and move between materials. It must also
''' keep its sort buttons and the grid's header sort in step, refuse to delete a material on
''' pallets, close on a material whose quantities are NULL, and write edits made after Zmenit.
''' </summary>
Public Class PrehMatTests
    Inherits TestFormularu

    Public Sub New()
        Material(1, "Šroub")
        Material(2, "Drát")
        Paleta(1, 1, 40)
        Paleta(2, 1, 25)
    End Sub

    <Fact>
    Public Sub Ukaze_material_jeho_palety_a_jejich_soucet()
        Dim f = Otevri(Of frmPrehMat)(Menu.btnPrehMaterial)
        Assert.Equal("Šroub", f.tbNazevMat.Text)
        Assert.Equal({40, 25}, f.dgvPalety.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(5).Value))
        Assert.Equal("65", f.tbCelkoveMnozstvi.Text)
        f.btnPosledni.PerformClick()
        Assert.Equal("Drát", f.tbNazevMat.Text)
        ' Drát has no pallets: an empty grid and a sum of 0.
        Assert.Equal(0, f.dgvPalety.Rows.Count)
        Assert.Equal("0", f.tbCelkoveMnozstvi.Text)
        f.btnPrvni.PerformClick()
        Assert.Equal("65", f.tbCelkoveMnozstvi.Text)
    End Sub

    <Fact>
    Public Sub Radi_podle_prepinacu_i_zahlavi_sloupcu()
        Dim f = Otevri(Of frmPrehMat)(Menu.btnPrehMaterial)
        Dim prvni = Function() f.dgvMaterial.Rows(0).Cells(1).Value
        f.rbRaditNazevMat.Checked = True
        Assert.Equal("Drát", prvni())
        f.rbRaditCisloMat.Checked = True
        Assert.Equal("Šroub", prvni())
        f.dgvMaterial.Sort(f.dgvMaterial.Columns(1), ComponentModel.ListSortDirection.Ascending)
        ' Sorting by the name header checks the name button as well.
        Assert.True(f.rbRaditNazevMat.Checked)
        Assert.Equal("Drát", prvni())
        f.dgvMaterial.Sort(f.dgvMaterial.Columns(0), ComponentModel.ListSortDirection.Ascending)
        Assert.True(f.rbRaditCisloMat.Checked)
    End Sub

    <Fact>
    Public Sub Odstranit_odmitne_material_na_paletach_a_jiny_smaze()
        Dim f = Otevri(Of frmPrehMat)(Menu.btnPrehMaterial)
        ' Šroub lies on pallets: a box titled POZOR appears, and nothing is deleted.
        Assert.Equal("POZOR", Odpovez("OK", AddressOf f.btnOdstranit.PerformClick))
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM tblMaterial"))
        f.btnPosledni.PerformClick()
        ' Drát has no pallets and goes without a box; Šroub, with its 65, becomes current.
        Assert.Null(Odpovez("OK", AddressOf f.btnOdstranit.PerformClick))
        Assert.Equal("Šroub", Sql("SELECT Nazev_Mat FROM tblMaterial"))
        Assert.Equal("65", f.tbCelkoveMnozstvi.Text)
        Sql("DELETE FROM tblPalety")
        Assert.Null(Odpovez("OK", AddressOf f.btnOdstranit.PerformClick))
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM tblMaterial"))
        ' With no material left, deleting shows no box.
        Assert.Null(Odpovez("OK", AddressOf f.btnOdstranit.PerformClick))
    End Sub

    <Fact>
    Public Sub Zavrit_zavre_i_material_bez_mnozstvi()
        ' Mnoz_Poj and Mnoz_Do_Pal stay NULL here.
        Sql("INSERT INTO tblMaterial (ID_Materialu, Nazev_Mat, ID_Merna_Jed) VALUES (3, 'Plech', 1)")
        Dim f = Otevri(Of frmPrehMat)(Menu.btnPrehMaterial)
        f.btnPosledni.PerformClick()
        f.btnZavrit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub Zmenit_povoli_udaje_a_Ulozit_je_zapise()
        Dim f = Otevri(Of frmPrehMat)(Menu.btnPrehMaterial)
        f.btnZmenit.PerformClick()
        Assert.True(f.pnlComp.Enabled)
        Assert.False(f.dgvMaterial.Enabled)
        f.tbNazevMat.Text = "Šroub M8"
        ' The text box keeps focus, so its value is pushed into the bound row by hand before
        ' saving.
        f.tbNazevMat.DataBindings("Text").WriteValue()
        f.btnUlozit.PerformClick()
        Assert.False(f.pnlComp.Enabled)
        Assert.True(f.btnZavrit.Enabled)
        Assert.Equal("Šroub M8", Sql("SELECT Nazev_Mat FROM tblMaterial WHERE ID_Materialu = 1"))
        f.btnZavrit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
