''' <summary>
''' Opens frmMaterial through the main menu's button, as a user does, and checks the number a new
''' row gets, the messages of the cell checks, that saving writes added, changed and deleted rows
''' and an edit still open in its cell, and that closing asks only after a change. Odmitne runs the
''' cell checks without typing: it builds the grid's validating event arguments by reflection,
''' because their constructor is not public, and calls the grid's protected OnCellValidating. The
''' form's handlers then see the text as the cell's formatted value and answer through e.Cancel.
''' </summary>
Public Class MaterialTests
    Inherits TestFormularu

    ''' <summary>Raises the grid's CellValidating for text typed into a cell, as the grid does when the cell is left.</summary>
    Private Shared Function Odmitne(dgv As DataGridView, sloupec As String, text As String) As Boolean
        ' The column is found by its bound field, so the check holds whatever the grid's column
        ' order is.
        Dim index = dgv.Columns.Cast(Of DataGridViewColumn).Single(Function(c) c.DataPropertyName = sloupec).Index
        ' The arguments are the column index, row 0 and the text as the formatted value.
        Dim e = CType(Activator.CreateInstance(GetType(DataGridViewCellValidatingEventArgs),
            BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, {index, 0, text}, Nothing), DataGridViewCellValidatingEventArgs)
        GetType(DataGridView).GetMethod("OnCellValidating", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(dgv, {e})
        Return e.Cancel
    End Function

    <Fact>
    Public Sub Novy_material_dostane_dalsi_cislo()
        Dim f = Otevri(Of frmMaterial)(Menu.btnMaterial)
        f.BindingNavigatorAddNewItem.PerformClick()
        ' With no materials the highest number is 0, so the first new row gets 1.
        Assert.Equal(1, f.TblMaterialBindingSource(0)("ID_Materialu"))
        ' Disposing the form lets the next click make a new one that loads the two materials;
        ' Otevri expects a single open form of the type.
        f.Dispose()
        Material(41, "Šroub")
        Material(7, "Drát")
        f = Otevri(Of frmMaterial)(Menu.btnMaterial)
        f.BindingNavigatorAddNewItem.PerformClick()
        ' The next number follows the highest, not the count: 41 and 7 give 42, in row 2 after the
        ' two loaded rows.
        Assert.Equal(42, f.TblMaterialBindingSource(2)("ID_Materialu"))
    End Sub

    <Fact>
    Public Sub Bunky_odmitnou_prazdny_nazev_necele_cislo_a_neplatne_datum()
        Material(1, "Šroub")
        Dim g = Otevri(Of frmMaterial)(Menu.btnMaterial).dgvMaterial
        Assert.True(Odmitne(g, "Nazev_Mat", " "))
        Assert.Equal("Hodnota nesmí být prázdná", g.Rows(0).ErrorText)
        Assert.True(Odmitne(g, "Mnoz_Poj", "abc"))
        Assert.Equal("Zadejte celé číslo", g.Rows(0).ErrorText)
        Assert.True(Odmitne(g, "Datum", "32.13.2020"))
        Assert.Equal("Zadejte platné datum", g.Rows(0).ErrorText)
        Assert.False(Odmitne(g, "Mnoz_Do_Pal", "12"))
        ' A value that passes clears the message that the date check left on the row.
        Assert.Equal("", g.Rows(0).ErrorText)
        Assert.False(Odmitne(g, "Datum", "2020-02-01"))
        ' The comment has no check, so even an empty one passes.
        Assert.False(Odmitne(g, "Koment", ""))
    End Sub

    <Fact>
    Public Sub Ulozit_zapise_pridany_zmeneny_a_smazany_material()
        Material(1, "Šroub")
        Material(2, "Drát")
        Dim f = Otevri(Of frmMaterial)(Menu.btnMaterial)
        Assert.Equal({"Šroub", "Drát"}, f.dgvMaterial.Rows.Cast(Of DataGridViewRow).Take(2).Select(Function(r) r.Cells(1).Value))
        f.dgvMaterial.Rows(0).Cells(6).Value = "opraveno"
        f.TblMaterialBindingSource.Position = 1
        f.BindingNavigatorDeleteItem.PerformClick()
        ' With material 2 deleted the new row takes its number, 2, as the query on ID_Materialu =
        ' 2 below shows.
        f.BindingNavigatorAddNewItem.PerformClick()
        Dim novy = f.dgvMaterial.Rows(1)
        f.dgvMaterial.CurrentCell = novy.Cells(1)
        novy.Cells(1).Value = "Matka"
        f.dgvMaterial.CurrentCell = novy.Cells(2)
        f.dgvMaterial.BeginEdit(True)
        ' Choosing item 1 of the unit list must store its key 2, not its text, which the query
        ' below requires.
        CType(f.dgvMaterial.EditingControl, ComboBox).SelectedIndex = 1
        f.dgvMaterial.CurrentCell = novy.Cells(5)
        novy.Cells(5).Value = #2021-3-4#
        ' Both rows show the unit's text instead of its key.
        Assert.Equal({"ks", "kg"}, f.dgvMaterial.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(2).FormattedValue))
        f.TblMaterialBindingNavigatorSaveItem.PerformClick()

        Assert.Equal("opraveno", Sql("SELECT Koment FROM tblMaterial WHERE ID_Materialu = 1"))
        Assert.Equal("Matka", Sql("SELECT Nazev_Mat FROM tblMaterial WHERE ID_Materialu = 2 AND ID_Merna_Jed = 2"))
        ' COUNT(*) is read as a Long: two rows remain, one deleted and one added.
        Assert.Equal(2L, Sql("SELECT COUNT(*) FROM tblMaterial"))
    End Sub

    <Fact>
    Public Sub Novy_radek_lze_opustit_a_Ulozit_zapise_i_otevrenou_bunku()
        Material(1, "Drát")
        Dim f = Otevri(Of frmMaterial)(Menu.btnMaterial)
        Dim g = f.dgvMaterial
        f.BindingNavigatorAddNewItem.PerformClick()
        Napis(g.Rows(1).Cells(1), "Šroub")
        g.Rows(1).Cells(2).Value = 1
        Napis(g.Rows(1).Cells(3), "10")
        g.CurrentCell = g.Rows(0).Cells(1)
        ' The new row, committed by moving to row 0, is listed once, not twice.
        Assert.Equal({"Drát", "Šroub"}, g.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value))
        Napis(g.Rows(0).Cells(6), "nerez")
        ' The comment's edit is still open when saving, and it must be written too.
        f.TblMaterialBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("nerez", Sql("SELECT Koment FROM tblMaterial WHERE ID_Materialu = 1"))
        Assert.Equal(10, Sql("SELECT Mnoz_Poj FROM tblMaterial WHERE ID_Materialu = 2"))
    End Sub

    <Fact>
    Public Sub Zavrit_se_pta_jen_po_zmene_a_Ano_ulozi()
        Material(1, "Šroub")
        Material(2, "Drát")
        Dim f = Otevri(Of frmMaterial)(Menu.btnMaterial)
        ' With nothing changed no box appears, and the form still closes.
        Assert.Null(Odpovez("Yes", AddressOf f.btnZavri.PerformClick))
        Assert.True(f.IsDisposed)

        f = Otevri(Of frmMaterial)(Menu.btnMaterial)
        f.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal("DATA BYLA ZMĚNĚNA", Odpovez("Yes", AddressOf f.btnZavri.PerformClick))
        Assert.Equal("Drát", Sql("SELECT Nazev_Mat FROM tblMaterial"))

        f = Otevri(Of frmMaterial)(Menu.btnMaterial)
        Napis(f.dgvMaterial.Rows(0).Cells(6), "nerez")
        Assert.Equal("DATA BYLA ZMĚNĚNA", Odpovez("Yes", AddressOf f.btnZavri.PerformClick))
        Assert.Equal("nerez", Sql("SELECT Koment FROM tblMaterial"))
    End Sub
End Class
