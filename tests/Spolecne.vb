<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What every test starts from: no materials and no pallets in the database, and the program's main
''' menu, from which the forms are opened as a user opens them. Every form is disposed at the end.
''' </summary>
Public MustInherit Class TestFormularu
    Implements IDisposable

    Protected ReadOnly Menu As New frmHlavniMenu

    Protected Sub New()
        Sql("DELETE FROM tblPalety")
        Sql("DELETE FROM tblMaterial")
        Menu.Show()
    End Sub

    ''' <summary>Runs the command with its values as parameters @p0, @p1, … and returns the first value read.</summary>
    Protected Shared Function Sql(prikaz As String, ParamArray hodnoty() As Object) As Object
        Using spojeni As New MySqlConnection(PripojovaciRetezec()), cmd As New MySqlCommand(prikaz, spojeni)
            For i = 0 To hodnoty.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, hodnoty(i))
            Next
            spojeni.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Protected Shared Sub Material(id As Integer, nazev As String)
        Sql("INSERT INTO tblMaterial (ID_Materialu, Nazev_Mat, ID_Merna_Jed, Mnoz_Poj, Mnoz_Do_Pal) VALUES (@p0, @p1, 1, 5, 50)", id, nazev)
    End Sub

    Protected Shared Sub Paleta(id As Integer, material As Integer, mnozstvi As Integer)
        Sql("INSERT INTO tblPalety VALUES (@p0, 1, 1, 'A1', @p1, @p2, NULL)", id, material, mnozstvi)
    End Sub

    ''' <summary>Types the text into the cell as a user does, leaving the cell's edit open.</summary>
    Protected Shared Sub Napis(bunka As DataGridViewCell, text As String)
        bunka.DataGridView.CurrentCell = bunka
        bunka.DataGridView.BeginEdit(True)
        bunka.DataGridView.EditingControl.Text = text
    End Sub

    Protected Function Otevri(Of T As Form)(tlacitko As Button) As T
        tlacitko.PerformClick()
        Return Application.OpenForms.OfType(Of T).Single()
    End Function

    ''' <summary>
    ''' Does the action, pressing the button of that text in the message box that it shows; returns the
    ''' box's title, or Nothing when no box was shown.
    ''' </summary>
    Protected Shared Function Odpovez(tlacitko As String, akce As Action) As String
        Dim titulek As String = Nothing
        Using casovac As New Timer With {.Interval = 50}
            AddHandler casovac.Tick,
                Sub()
                    Dim zprava = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal)
                    If zprava Is Nothing Then Return
                    casovac.Stop()
                    titulek = zprava.Text
                    zprava.Controls.OfType(Of Button).Single(Function(b) b.Text = tlacitko).PerformClick()
                End Sub
            casovac.Start()
            akce()
        End Using
        Return titulek
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub
End Class
