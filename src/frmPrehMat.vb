Public Class frmPrehMat
    Private Sub TblMaterialBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.TblMaterialBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DsData)

    End Sub

    ''' <summary>
    ''' Units and pallets are filled before materials, so once material rows arrive, the unit combo
    ''' and the relation-bound pallet grid already have rows to show.
    ''' </summary>
    Private Sub frmPrehMat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Under Mono the pallet grid is bound once the materials are in: before that the relation, which Mono
        ' also drops while the designer sets the form up, gives it no pallet columns.
        Me.dgvPalety.DataSource = Nothing
        Me.TblMerneJednotkyTableAdapter.Fill(Me.DsData.tblMerneJednotky)
        Me.TblPaletyTableAdapter.Fill(Me.DsData.tblPalety)
        Me.TblMaterialTableAdapter.Fill(Me.DsData.tblMaterial)
        Me.TblPaletyBindingSource.DataMember = "FK_tblPalety_To_tblMaterial"
        Me.dgvPalety.DataSource = Me.TblPaletyBindingSource
        ' Under Mono an empty box does not go back to its number column as DBNull, as it does on Windows, and
        ' the form then refuses to close.
        For Each pole In {Me.tbMnozPoj, Me.tbMaxDoPal}
            AddHandler pole.DataBindings("Text").Parse, Sub(vazba, prevod) If prevod.Value = "" Then prevod.Value = DBNull.Value
        Next
    End Sub

    Private Sub btnZavrit_Click(sender As Object, e As EventArgs) Handles btnZavrit.Click
        Me.Close()
    End Sub

    Private Sub btnPrvni_Click(sender As Object, e As EventArgs) Handles btnPrvni.Click
        Me.TblMaterialBindingSource.MoveFirst()
    End Sub

    Private Sub btnPosledni_Click(sender As Object, e As EventArgs) Handles btnPosledni.Click
        Me.TblMaterialBindingSource.MoveLast()
    End Sub

    Public Sub RefreshRazeni()
        ' While the designer sets the form up, the binding source has no list to sort yet (Mono throws then).
        If Not Me.TblMaterialBindingSource.SupportsSorting Then Exit Sub
        If Me.rbRaditCisloMat.Checked Then
            Me.TblMaterialBindingSource.Sort = "ID_Materialu ASC"
        Else
            Me.TblMaterialBindingSource.Sort = "Nazev_Mat ASC"
        End If
    End Sub

    Private Sub rbRaditCisloMat_CheckedChanged(sender As Object, e As EventArgs) Handles rbRaditCisloMat.CheckedChanged
        RefreshRazeni()
    End Sub

    Private Sub rbRaditNazevMat_CheckedChanged(sender As Object, e As EventArgs) Handles rbRaditNazevMat.CheckedChanged
        RefreshRazeni()
    End Sub

    Private Sub dgvMaterial_Sorted(sender As Object, e As EventArgs) Handles dgvMaterial.Sorted
        ' Grid column 0 is ID_Materialu and column 1 is Nazev_Mat; reordering the grid's columns
        ' breaks this mapping.
        Me.rbRaditCisloMat.Checked = (Me.dgvMaterial.SortedColumn.Index = 0)
        Me.rbRaditNazevMat.Checked = (Me.dgvMaterial.SortedColumn.Index = 1)
    End Sub

    Private Sub btnOdstranit_Click(sender As Object, e As EventArgs) Handles btnOdstranit.Click
        If Me.TblMaterialBindingSource.Position < 0 Then Exit Sub ' no material, so nothing to delete
        Dim kodMat As Integer = Me.TblMaterialBindingSource.Current("ID_Materialu")
        Dim sql As String = "SELECT * FROM tblPalety WHERE ID_Materialu=" & kodMat
        Dim dv As DataView = SpustSQL(sql)
        ' Any pallet row naming this material blocks deletion, and the count goes into the
        ' message.
        If dv.Count > 0 Then
            MsgBox("Nelze smazat, tento materiál je rezervován nebo obsažen v " & dv.Count & " paletách",
                MsgBoxStyle.Exclamation, "POZOR")
        Else
            ' The deletion is written to the database at once.
            Me.TblMaterialBindingSource.RemoveCurrent()
            UlozDoDb("Nepodařilo se odstranit z databáze")
        End If
    End Sub

    Private Sub UlozDoDb(err_hlaska As String)
        Try
            Me.TblMaterialBindingSource.EndEdit()
            Me.TblMaterialTableAdapter.Update(Me.DsData.tblMaterial)
        Catch ex As Exception
            MsgBox(err_hlaska & vbCrLf & ex.ToString(), MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub TblMaterialBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles TblMaterialBindingSource.CurrentChanged
        ' CurrentChanged, not PositionChanged: when the last material is removed, Mono moves the position raising only that.
        ' Mono raises it while there is no current material too.
        If Me.TblMaterialBindingSource.Position < 0 Then Exit Sub
        Dim kodMat As Integer = Me.TblMaterialBindingSource.Current("ID_Materialu")
        ' HAVING keeps only the current material's group, so at most one row returns; pallets
        ' holding 40 and 25 give 65. With no pallets there is no row, and the box shows 0.
        Dim sql As String = "SELECT        ID_Materialu, SUM(Mnoz_Pa) AS Mnozstvi
                                FROM            tblPalety
                                GROUP BY ID_Materialu
                                HAVING        (ID_Materialu = " & kodMat & ")"
        Dim dv As DataView = SpustSQL(sql)
        If dv.Count > 0 Then
            Me.tbCelkoveMnozstvi.Text = dv(0)("Mnozstvi")
        Else
            Me.tbCelkoveMnozstvi.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' While editing, the grids, navigation, sorting and Close are disabled, so the current row
    ''' cannot change mid-edit.
    ''' </summary>
    Sub RezimEditace(editace As Boolean)
        Me.pnlComp.Enabled = editace
        Me.pnlUkladani.Enabled = editace
        Me.tbKomentar.Enabled = editace
        Me.pnlHledej.Enabled = Not editace
        Me.pnlOvladani.Enabled = Not editace
        Me.gbRadit.Enabled = Not editace
        Me.dgvMaterial.Enabled = Not editace
        Me.dgvPalety.Enabled = Not editace
        Me.btnZavrit.Enabled = Not editace
    End Sub

    Private Sub btnZmenit_Click(sender As Object, e As EventArgs) Handles btnZmenit.Click
        RezimEditace(True)
        Me.cmbMerna.Focus()
    End Sub

    Private Sub btnUlozit_Click(sender As Object, e As EventArgs) Handles btnUlozit.Click
        UlozDoDb("Nepodařilo se uložit změny do databáze")
        RezimEditace(False)
    End Sub
End Class
