''' <summary>
''' Edits the material table in a grid: new rows get the next free ID, cells are checked by column
''' when they are left, and all changes are written through the table adapter manager on save, or on
''' close after the user confirms.
''' </summary>
Public Class frmMaterial

    Private Sub TblMaterialBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TblMaterialBindingNavigatorSaveItem.Click
        Ulozit()
    End Sub

    Private Sub frmMaterial_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PripravMrizku(Me.dgvMaterial)
        Me.TblMerneJednotkyTableAdapter.Fill(Me.DsData.tblMerneJednotky)
        Me.TblMaterialTableAdapter.Fill(Me.DsData.tblMaterial)

    End Sub
    Public Sub Ulozit()
        Me.Validate()
        Me.dgvMaterial.EndEdit() ' Mono's Validate leaves the grid's open cell as it is.
        ' Commits the current row into the table so that UpdateAll sees it; the cell is ended
        ' before the row.
        Me.TblMaterialBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DsData)
    End Sub

    Private Sub btnZavri_Click(sender As Object, e As EventArgs) Handles btnZavri.Click
        ' The open cell and row are committed first, so that their edit counts as a change too.
        Me.dgvMaterial.EndEdit()
        Me.TblMaterialBindingSource.EndEdit()
        If Not IsNothing(DsData.GetChanges) Then
            If MsgBox("Chcete uložit změny", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "DATA BYLA ZMĚNĚNA") = MsgBoxResult.Yes Then Ulozit()
        End If
        dgvMaterial.DataSource = Nothing
        GC.Collect()
        Me.Close()
    End Sub

    Private Sub TblMaterialBindingSource_AddingNew(sender As Object, e As System.ComponentModel.AddingNewEventArgs) Handles TblMaterialBindingSource.AddingNew
        Dim MaxID = NajdiMaximalniHodnotuVTabulce(Me.DsData.tblMaterial, "ID_Materialu")
        ' Each new row defaults to one above the largest existing ID, so with IDs 3 and 7 the next
        ' row gets 8.
        DsData.tblMaterial.ID_MaterialuColumn.DefaultValue = MaxID + 1
    End Sub

    Private Sub dgvMaterial_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles dgvMaterial.CellValidating
        ' Clears any earlier error on the row, so only this check's failure shows; cancelling
        ' keeps focus in the cell.
        dgvMaterial.Rows(e.RowIndex).ErrorText = ""
        Select Case dgvMaterial.Columns(e.ColumnIndex).DataPropertyName
            Case "ID_Materialu", "Mnoz_Poj", "Mnoz_Do_Pal"
                e.Cancel = Not JeCeleCislo(e, dgvMaterial)
            Case "Nazev_Mat", "ID_Merna_Jed"
                e.Cancel = Not JeCokoliv(e, dgvMaterial)
            Case "Datum"
                e.Cancel = Not JeDateTime(e, dgvMaterial)
            Case Else
                Exit Sub
        End Select

    End Sub
End Class
