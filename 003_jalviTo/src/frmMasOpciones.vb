''' <summary>Opciones del administrador del comandero: reabrir una mesa en cierre y los permisos de los meseros.</summary>
Public Class frmMasOpciones
    Private ld_idMesero As Integer
    Private ld_NombreMesero As String

    Public Sub New(ByVal vidMesero As Integer, ByVal vNombreMesero As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        ld_idMesero = vidMesero
        ld_NombreMesero = vNombreMesero
        InitializeComponent()
    End Sub

    Private Sub frmMasOpciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cbMesero.DataSource = fnConsultaINV("Select idMesero, Nombre from RestaurantMeseros where isnull(Estatus,'A') = 'A' order by Nombre")
        cbMesero.DisplayMember = "Nombre"
        cbMesero.ValueMember = "idMesero"
        cbMesero.SelectedValue = ld_idMesero
    End Sub

    Private Sub btnReabrirMesa_Click(sender As Object, e As EventArgs) Handles btnReabrirMesa.Click
        Dim frm As New frmreAbrirMesa
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
    End Sub

    Private Sub btnPermisos_Click(sender As Object, e As EventArgs) Handles btnPermisos.Click
        If cbMesero.SelectedValue Is Nothing Then Exit Sub
        Dim frm As New frmMeserosPermisos(cbMesero.SelectedValue.ToString, cbMesero.Text)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        ' Los permisos vigentes son los del mesero en turno.
        fnDatosMesero(ld_idMesero)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
