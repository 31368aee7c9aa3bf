Public Class frmPalety

    Private Sub TblPaletyBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TblPaletyBindingNavigatorSaveItem.Click
        Ulozit()
    End Sub

    Private Sub frmPalety_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PripravMrizku(Me.dgvPalety)
        ' Lookup tables load first so the combo columns can resolve their IDs when pallets appear.
        Me.TblTypyPaletTableAdapter.Fill(Me.DsData.tblTypyPalet)
        Me.TblStavyPaletTableAdapter.Fill(Me.DsData.tblStavyPalet)
        Me.TblMaterialTableAdapter.Fill(Me.DsData.tblMaterial)
        Me.TblPaletyTableAdapter.Fill(Me.DsData.tblPalety)
    End Sub

    Public Sub Ulozit()
        ' Commits the open cell and row into DsData; otherwise the last edit is not saved.
        Me.Validate()
        Me.dgvPalety.EndEdit() ' Mono's Validate leaves the grid's open cell as it is.
        Me.TblPaletyBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DsData)
    End Sub

    Private Sub btnZavri_Click(sender As Object, e As EventArgs) Handles btnZavri.Click
        ' The open cell and row are committed first, so that their edit counts as a change too.
        Me.dgvPalety.EndEdit()
        Me.TblPaletyBindingSource.EndEdit()
        ' GetChanges is Nothing when nothing changed, so the prompt appears only after edits.
        If Not IsNothing(DsData.GetChanges) Then
            If MsgBox("Chcete uložit změny", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "DATA BYLA ZMĚNĚNA") = MsgBoxResult.Yes Then Ulozit()
        End If
        dgvPalety.DataSource = Nothing
        GC.Collect()
        Me.Close()
    End Sub

    Private Sub TblPaletyBindingSource_AddingNew(sender As Object, e As System.ComponentModel.AddingNewEventArgs) Handles TblPaletyBindingSource.AddingNew
        Dim MaxID = NajdiMaximalniHodnotuVTabulce(Me.DsData.tblPalety, "ID_Palety")
        DsData.tblPalety.ID_PaletyColumn.DefaultValue = MaxID + 1
    End Sub

    Private Sub dgvPalety_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles dgvPalety.CellValidating
        dgvPalety.Rows(e.RowIndex).ErrorText = ""
        Select Case dgvPalety.Columns(e.ColumnIndex).DataPropertyName
            Case "ID_Palety", "Mnoz_Pa"
                e.Cancel = Not JeCeleCislo(e, dgvPalety)
            Case "ID_Typ_Palety", "ID_Stav_Pa", "Adr_Ulo", "ID_Materialu"
                e.Cancel = Not JeCokoliv(e, dgvPalety)
        End Select
    End Sub
End Class
