''' <summary>The data set and its adapters, as frmPrehMat holds them, against the database.</summary>
Public Class DataTests
    Inherits TestFormularu

    <Fact>
    Public Sub UpdateAll_zapise_pridane_zmenene_a_smazane_radky()
        Material(1, "Šroub")
        Material(2, "Drát")
        Dim f = Otevri(Of frmPrehMat)(Menu.btnPrehMaterial)
        Dim mat = f.DsData.tblMaterial
        ' Rows.Find works through the first-column key that dsData gives every table.
        mat.Rows.Find(1)("Nazev_Mat") = "Šroub M8"
        mat.Rows.Find(2).Delete()
        ' A new material and its pallet in one go: the material is written first, or its key is missing.
        mat.Rows.Add(3, "Matka", 2, 10, 100, #2021-3-4#, "nová")
        f.DsData.tblPalety.Rows.Add(9, 1, 1, "B2", 3, 30, Nothing)

        ' Four rows are written: one changed, one deleted and one added material, and the added
        ' pallet.
        Assert.Equal(4, f.TableAdapterManager.UpdateAll(f.DsData))

        ' A fresh data set reads back what the database holds, not the form's own rows.
        Dim ds As New dsData
        Dim adapter As New dsDataTableAdapters.tblMaterialTableAdapter
        adapter.Fill(ds.tblMaterial)
        Assert.Equal({"Šroub M8", "Matka"}, ds.tblMaterial.Select("", "ID_Materialu").Select(Function(r) r("Nazev_Mat")))
        Assert.Equal(#2021-3-4#, ds.tblMaterial.Rows.Find(3)("Datum"))
        Assert.Equal(30, Sql("SELECT Mnoz_Pa FROM tblPalety WHERE ID_Palety = 9"))
        ' Rows just filled carry no changes, so GetChanges gives Nothing.
        Assert.Null(ds.GetChanges())
    End Sub

    <Fact>
    Public Sub Fill_vyprazdni_tabulku_jen_pri_ClearBeforeFill()
        Material(1, "Šroub")
        Dim ds As New dsData
        Dim adapter As New dsDataTableAdapters.tblMaterialTableAdapter
        adapter.Fill(ds.tblMaterial)
        Sql("DELETE FROM tblMaterial")
        Material(2, "Drát")

        adapter.Fill(ds.tblMaterial)
        ' Without clearing, Fill keeps material 1 though the database no longer has it, and adds
        ' material 2.
        Assert.Equal(2, ds.tblMaterial.Rows.Count)
        adapter.ClearBeforeFill = True
        adapter.Fill(ds.tblMaterial)
        ' Cleared first, only the database's one row remains.
        Assert.Equal("Drát", ds.tblMaterial.Rows.Cast(Of DataRow).Single()("Nazev_Mat"))
    End Sub
End Class
