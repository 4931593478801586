Imports ClassDatos
Imports Xunit

''' <summary>
''' datos on a bank form like frmBancos: a key id, a required name and an optional country list,
''' with the grid the rows are picked from.
''' </summary>
Public Class DatosTests
    Implements IDisposable

    Private ReadOnly frm As New Form
    Private ReadOnly txtIdBanco As New TextBox With {.Name = "txtIdBanco", .Tag = "Id"}
    Private ReadOnly txtBanco As New TextBox With {.Name = "txtBanco", .Tag = "Banco"}
    Private ReadOnly cbPais As New ComboBox With {.Name = "cbPais", .DropDownStyle = ComboBoxStyle.DropDownList}
    Private ReadOnly dgBanco As New DataGridView With {.Name = "dgBanco"}
    Private ReadOnly hsFields As New Dictionary(Of String, String()) From {
        {"txtIdBanco", New String() {"idBanco", "K", "N"}},
        {"txtBanco", New String() {"Banco", "M", "V"}},
        {"cbPais", New String() {"idPais", "", "V"}}}

    Public Sub New()
        Dim paises As New DataTable
        paises.Columns.Add("idPais")
        paises.Columns.Add("Pais")
        paises.Rows.Add("MX", "México")
        paises.Rows.Add("US", "Estados Unidos")
        cbPais.DisplayMember = "Pais"
        cbPais.ValueMember = "idPais"
        cbPais.DataSource = paises
        Dim bancos As New DataTable
        bancos.Columns.Add("idBanco")
        bancos.Columns.Add("Banco")
        bancos.Columns.Add("idPais")
        bancos.Rows.Add("7", "BANORTE", "US")
        dgBanco.DataSource = bancos
        frm.Controls.AddRange(New Control() {txtIdBanco, txtBanco, cbPais, dgBanco})
        frm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub AddItem_ClearsTheRowLoadedForEditing()
        dgBanco.CurrentCell = dgBanco(0, 0)
        datos.FillControlsOnSelectRow(dgBanco, hsFields, frm)
        Assert.Equal("BANORTE", txtBanco.Text)
        Assert.Equal("US", cbPais.SelectedValue)
        Assert.False(txtIdBanco.Enabled)

        datos.AddItem(dgBanco, hsFields, frm)

        Assert.Equal("", txtIdBanco.Text)
        Assert.True(txtIdBanco.Enabled)
        Assert.Equal("", txtBanco.Text)
        Assert.Equal(0, cbPais.SelectedIndex)
        Assert.Equal(0, dgBanco.SelectedCells.Count)
    End Sub

    <Fact>
    Public Sub UpdateGridRow_ShowsTheSavedNameWithItsComma()
        dgBanco.CurrentCell = dgBanco(0, 0)
        datos.FillControlsOnSelectRow(dgBanco, hsFields, frm)
        txtBanco.Text = "BANORTE, S.A."

        datos.UpdateGridRow(dgBanco, hsFields, frm)

        Assert.Equal("BANORTE, S.A.", dgBanco.CurrentRow.Cells("Banco").Value)
    End Sub

    <Fact>
    Public Sub ValidateInfo_RejectsAnEmptyRequiredFieldAndAcceptsItFilled()
        txtIdBanco.Text = "0"
        Dim result As Boolean = True
        ' The two callers in frmProductoCostos leave out the rules text.
        Assert.Equal(1, CountClosed(Sub() result = datos.ValidateInfo(hsFields, frm, , "Empresa")))
        Assert.False(result)
        Assert.Same(txtBanco, frm.ActiveControl)

        txtBanco.Text = "BANAMEX"
        Assert.Equal(0, CountClosed(Sub() result = datos.ValidateInfo(hsFields, frm, , "Empresa")))
        Assert.True(result)
    End Sub

    <Fact>
    Public Sub ValidateInfo_RejectsTextInANumberField()
        txtIdBanco.Text = "siete"
        txtBanco.Text = "BANAMEX"
        Dim result As Boolean = True
        Assert.Equal(1, CountClosed(Sub() result = datos.ValidateInfo(hsFields, frm, String.Empty, "Empresa")))
        Assert.False(result)
    End Sub

End Class
