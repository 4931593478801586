' Looks up a non-cancelled invoice for the current company by folio and document type, and passes
' its id back to the point-of-sale form that opened this dialog. The constructor stores the parent
' form. On accept, a match writes idFactura into the parent's vidDevolucion and closes the dialog.
' With no match, a message is shown and the dialog stays open.
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos
Imports System.Windows.Forms

Public Class frmPuntoVentabuscaDevolucion

    Dim vFormPadre As frmPuntodeVenta

    Public Sub New(ByVal FormPadre As frmPuntodeVenta)
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        ' Kept so the accept handler can hand the found invoice id back to the caller.
        vFormPadre = FormPadre
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Dim sqlstring As New StringBuilder
        sqlstring.Append("SELECT F.idFactura ")
        sqlstring.Append("FROM Facturas F, TipoDocumento TD  ")
        sqlstring.Append("WHERE F.idTipoDocumento = TD.idTipoDocumento  ")
        ' Invoices whose Estatus is 'C' are skipped, and the join drops any invoice whose type has
        ' no TipoDocumento row.
        sqlstring.Append("AND F.Estatus<>'C' And F.idEmpresa = ")
        sqlstring.Append("@idEmpresa")
        sqlstring.Append(" and F.Folio  = ")
        sqlstring.Append("@Folio")
        sqlstring.Append(" and F.idTipoDocumento  = ")
        sqlstring.Append("@idTipoDocumento")

        Using conn As New SqlConnection(StringConection)

            Try
                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = sqlstring.ToString
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .Parameters.AddWithValue("@Folio", txtFolioFactura.Text)
                        .Parameters.AddWithValue("@idTipoDocumento", cbTipoDocumento.SelectedValue)
                        .Connection = conn
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader
                            ' Only the first row is used, so if several invoices share folio and
                            ' type, whichever the reader returns first is chosen.
                            dr.Read()

                            If dr.HasRows Then
                                vFormPadre.vidDevolucion = CInt(dr("idfactura"))
                                Me.Close()
                            Else
                                datos.ShowValidationMessage(cbTipoDocumento.Text + " no existe.", DatosEmpresa.Nombre)
                            End If

                        End Using
                    End With
                End Using
            Catch ex As Exception
                ' Any failure shows a generic error and leaves the dialog open without setting
                ' vidDevolucion.
                datos.ShowErrorMessage("Error", "")
            Finally
                If conn.State = ConnectionState.Open Then
                    conn.Close()
                End If
            End Try
            sqlstring = Nothing
        End Using
    End Sub

    Private Sub frmPreCargarFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The combo must be filled here, because accept reads its SelectedValue as the type
        ' filter.
        FillTipoDocumentoTicket(cbTipoDocumento)

    End Sub
End Class
