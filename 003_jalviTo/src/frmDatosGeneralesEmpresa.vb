' Keeps the general company data form: a rounded Telerik shaped form whose controls cover
' identity, tax regime, location, bank details, file paths and employer registrations. The
' constructor sets the window shape and border, then builds the controls.
' LlenarGridRegistroPatronal reads the employer registrations stored for the current company
' (DatosEmpresa.idEmpresa) from SQL Server into dgRegistroPatronal. Connection data comes from the
' shared StringConection value, and errors are reported through ShowErrorMessage.
Imports System.Data
Imports System.Math
Imports System.Data.SqlClient

Partial Public Class frmDatosGeneralesEmpresa
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' The controls are declared WithEvents so that handler methods of this partial class can bind
    ''' to their events through Handles clauses.
    ''' </summary>
    Friend WithEvents btnConfigurarMail As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtRutaArchivos As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel23 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnRutaArchivos As Telerik.WinControls.UI.RadButton
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents RadLabel24 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtRegimenFiscal As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtAlias As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel25 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtCURP As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel22 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtRegistroPatronal As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel27 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnRutaArchivosNomina As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtRutaArchivosNomina As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel28 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtBanco As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel29 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtCLABEBanco As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel31 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtCuentaBanco As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel30 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnContaConfiguracion As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtLeyendaCotizacion As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel32 As Telerik.WinControls.UI.RadLabel
    Public WithEvents cbEsPuntoVenta As System.Windows.Forms.ComboBox
    Friend WithEvents lblPuntoVenta As Telerik.WinControls.UI.RadLabel
    Public WithEvents cbRegimenFiscal As System.Windows.Forms.ComboBox
    Friend WithEvents txtClaveRegimenFiscal As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtClavePais As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtClaveEstado As Telerik.WinControls.UI.RadTextBox
    Public WithEvents cbEstado As System.Windows.Forms.ComboBox
    Public WithEvents cbPais As System.Windows.Forms.ComboBox
    Public WithEvents cbesEscuela As System.Windows.Forms.ComboBox
    Friend WithEvents RadLabel34 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtDescripcionRegistroPatronal As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnRegistroPatronal As Telerik.WinControls.UI.RadButton
    ''' <summary>
    ''' The grid holds one row per employer registration, with a registration column, a description
    ''' column and a button column.
    ''' </summary>
    Public WithEvents dgRegistroPatronal As System.Windows.Forms.DataGridView
    Friend WithEvents clRegistroPatronal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clDescripcionRegistroPatronal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clEliminar As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents lblidSYBERIA As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtidSYBERIA As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnidSYBERIA As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnPagoServicios As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtRegistroGasolinera As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnDEMO As Telerik.WinControls.UI.RadButton

    Dim strTableName As String = String.Empty
    Dim strOptType As String = String.Empty
    Dim hsFields As New Generic.Dictionary(Of String, String())

    Public Sub New()
        ' The shape, border color and border width are set before InitializeComponent, so the form
        ' is already rounded with a 12 pixel corner radius and a gray 2 pixel border when the
        ' designer code lays out the controls.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = System.Drawing.Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Appends one grid row per EmpresaRegistroPatronal record of the current company. The grid is
    ''' not cleared first, so calling this again adds the same records a second time.
    ''' </summary>
    Sub LlenarGridRegistroPatronal()

        Using conexion As New SqlConnection(StringConection)
            Try
                Using command As New SqlCommand
                    With command
                        .CommandType = CommandType.Text
                        ' The company id is passed as the @idEmpresa parameter instead of being
                        ' joined into the SQL text.
                        .CommandText = "SELECT RegistroPatronal,Descripcion FROM EmpresaRegistroPatronal Where idEmpresa=@idEmpresa"
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .Connection = conexion

                        ' The connection is only opened when it is closed. A new connection starts
                        ' closed, so it is always opened on this path.
                        If .Connection.State = ConnectionState.Closed Then
                            .Connection.Open()
                        End If
                        Using oDataDetail As SqlDataReader = .ExecuteReader 'ejecucion de la consulta
                            While oDataDetail.Read
                                ' Each Rows.Add call fills the first two columns in order with the
                                ' registration and its description, and the button column is left
                                ' at its default.
                                dgRegistroPatronal.Rows.Add(oDataDetail("RegistroPatronal"), oDataDetail("Descripcion"))
                            End While
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ' Any failure, such as a connection, query or grid error, is shown with the
                ' company name and then swallowed. Rows added before the failure stay in the grid.
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Closes the connection on both the success path and the error path. The enclosing
                ' Using also disposes the connection when it ends.
                If conexion.State = ConnectionState.Open Then
                    conexion.Close()
                End If
            End Try
        End Using
    End Sub

End Class
