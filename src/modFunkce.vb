''' <summary>
''' Procedures that the forms share: showing a form of the main menu, the next free number, the
''' checks of a grid's cells and a query on the program's database.
''' </summary>
Module modFunkce

    ''' <summary>
    ''' Shows the form modeless. A form closed with its Zavřít is disposed, and My.Forms then makes a
    ''' new one, which loads its data again.
    ''' </summary>
    Public Sub ZobrazChildForm(frm As Form)
        frm.Show()
        frm.Activate()
    End Sub

    ''' <summary>
    ''' Readies a grid for Mono's DataGridView. Its own empty last row breaks when rows arrive or are added,
    ''' so the navigator adds them; a new row, once committed, is listed twice, so the grid's surplus last row
    ''' is removed (resetting all rows breaks the grid while it is moving to another row); and its combo cells
    ''' neither show the DisplayMember nor store the ValueMember of their list, which the two handlers below do.
    ''' </summary>
    Public Sub PripravMrizku(dgv As DataGridView)
        dgv.AllowUserToAddRows = False
        Dim zdroj As BindingSource = dgv.DataSource
        AddHandler zdroj.ListChanged,
            Sub(sender, e) If dgv.Rows.Count > zdroj.Count Then dgv.Rows.RemoveAt(dgv.Rows.Count - 1)
        AddHandler dgv.CellFormatting, AddressOf ZobrazPopisVyberu
        AddHandler dgv.DataError, AddressOf UlozVyber
    End Sub

    Private Sub ZobrazPopisVyberu(sender As Object, e As DataGridViewCellFormattingEventArgs)
        Dim sloupec = TryCast(CType(sender, DataGridView).Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
        If sloupec Is Nothing OrElse IsDBNull(e.Value) Then Exit Sub
        Dim seznam As BindingSource = sloupec.DataSource
        Dim i = seznam.Find(sloupec.ValueMember, e.Value)
        If i >= 0 Then
            e.Value = seznam(i)(sloupec.DisplayMember)
            e.FormattingApplied = True
        End If
    End Sub

    ''' <summary>The chosen item's text does not parse as its key: the key is stored instead.</summary>
    Private Sub UlozVyber(sender As Object, e As DataGridViewDataErrorEventArgs)
        Dim dgv As DataGridView = sender
        Dim vyber = TryCast(dgv.EditingControl, ComboBox)
        If vyber Is Nothing Then Exit Sub
        Dim hodnota = vyber.SelectedValue
        dgv.CancelEdit()
        dgv.CurrentCell.Value = hodnota
    End Sub

    ''' <summary>The highest value of the column among the table's rows; 0 for an empty table.</summary>
    Public Function NajdiMaximalniHodnotuVTabulce(tabulka As DataTable, sloupec As String) As Integer
        Dim max = tabulka.Compute("MAX(" & sloupec & ")", "")
        Return If(IsDBNull(max), 0, max)
    End Function

    Public Function JeCeleCislo(e As DataGridViewCellValidatingEventArgs, dgv As DataGridView) As Boolean
        Return Over(Integer.TryParse(e.FormattedValue & "", 0), "Zadejte celé číslo", e, dgv)
    End Function

    Public Function JeCokoliv(e As DataGridViewCellValidatingEventArgs, dgv As DataGridView) As Boolean
        Return Over(Trim(e.FormattedValue & "") <> "", "Hodnota nesmí být prázdná", e, dgv)
    End Function

    Public Function JeDateTime(e As DataGridViewCellValidatingEventArgs, dgv As DataGridView) As Boolean
        Return Over(IsDate(e.FormattedValue), "Zadejte platné datum", e, dgv)
    End Function

    ''' <summary>Puts the message into the row's ErrorText when the value does not pass.</summary>
    Private Function Over(vyhovuje As Boolean, hlaska As String, e As DataGridViewCellValidatingEventArgs, dgv As DataGridView) As Boolean
        If Not vyhovuje Then dgv.Rows(e.RowIndex).ErrorText = hlaska
        Return vyhovuje
    End Function

    ''' <summary>Runs the SELECT on the program's database and returns its rows.</summary>
    Public Function SpustSQL(sql As String) As DataView
        Dim tabulka As New DataTable
        Using da As New MySqlDataAdapter(sql, PripojovaciRetezec())
            da.Fill(tabulka)
        End Using
        Return tabulka.DefaultView
    End Function

    Friend Function PripojovaciRetezec() As String
        Return ConfigurationManager.ConnectionStrings("Dilna").ConnectionString
    End Function
End Module
