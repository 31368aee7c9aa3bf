''' <summary>
''' Adds a pallet in frmPalety and checks its next number, the material names its combo column shows
''' and the saved row, then that frmPrehMat lists it under its material with the summed quantity,
''' and that a material chosen in a cell left open is saved.
''' </summary>
Public Class PaletyTests
    Inherits TestFormularu

    ''' <summary>
    ''' Runs before each test: two materials and pallet 4 of material 1 with 40.
    ''' </summary>
    Public Sub New()
        Material(1, "Šroub")
        Material(2, "Drát")
        Paleta(4, 1, 40)
    End Sub

    <Fact>
    Public Sub Ulozena_paleta_je_v_prehledu_pod_svym_materialem()
        Dim f = Otevri(Of frmPalety)(Menu.btnPalety)
        f.BindingNavigatorAddNewItem.PerformClick()
        Dim nova = f.dgvPalety.Rows(1)
        ' The highest pallet number, 4, plus one.
        Assert.Equal(5, nova.Cells(0).Value)
        f.dgvPalety.CurrentCell = nova.Cells(1)
        nova.Cells(1).Value = 2
        nova.Cells(2).Value = 1
        nova.Cells(3).Value = "B7"
        nova.Cells(4).Value = 1
        nova.Cells(5).Value = 25
        Assert.Equal({"Šroub", "Šroub"}, f.dgvPalety.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(4).FormattedValue))
        f.TblPaletyBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("B7", Sql("SELECT Adr_Ulo FROM tblPalety WHERE ID_Palety = 5 AND ID_Materialu = 1"))

        Dim p = Otevri(Of frmPrehMat)(Menu.btnPrehMaterial)
        Assert.Equal({4, 5}, p.dgvPalety.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value))
        ' 40 from pallet 4 plus 25 from the new one.
        Assert.Equal("65", p.tbCelkoveMnozstvi.Text)
    End Sub

    <Fact>
    Public Sub Ulozit_zapise_material_vybrany_v_otevrene_bunce()
        Dim f = Otevri(Of frmPalety)(Menu.btnPalety)
        f.dgvPalety.CurrentCell = f.dgvPalety.Rows(0).Cells(4)
        f.dgvPalety.BeginEdit(True)
        CType(f.dgvPalety.EditingControl, ComboBox).SelectedIndex = 1
        f.TblPaletyBindingNavigatorSaveItem.PerformClick()
        ' The combo's edit was never left, yet its choice, index 1 for material 2, is saved.
        Assert.Equal(2, Sql("SELECT ID_Materialu FROM tblPalety WHERE ID_Palety = 4"))

        Napis(f.dgvPalety.Rows(0).Cells(3), "C3")
        Assert.Equal("DATA BYLA ZMĚNĚNA", Odpovez("Yes", AddressOf f.btnZavri.PerformClick))
        Assert.Equal("C3", Sql("SELECT Adr_Ulo FROM tblPalety"))
    End Sub
End Class
