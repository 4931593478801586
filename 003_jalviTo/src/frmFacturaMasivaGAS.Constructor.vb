' Declares part of a shaped Telerik form: its public labels and combo boxes for document type,
' series and invoice template, a masked date box, fixed-size string arrays, a constructor that
' builds the controls, and a handler that closes the form.
Imports Telerik.WinControls.UI
Imports ClassDatos
Imports ClassCFDi_RALNEZO_V32

Partial Public Class frmFacturaMasivaGAS
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' WithEvents lets these controls' events be wired with Handles clauses.
    ''' </summary>
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents cbTipoDocumento As System.Windows.Forms.ComboBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents txtFecha As System.Windows.Forms.MaskedTextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents lblImprimiendo As System.Windows.Forms.Label
    Public WithEvents lblSeleccione As System.Windows.Forms.Label
    Public WithEvents cbSerie As System.Windows.Forms.ComboBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents cbPlantillaFactura As System.Windows.Forms.ComboBox
    Public WithEvents Label2 As System.Windows.Forms.Label

    ''' <summary>
    ''' In Visual Basic the number is the upper bound, so this array has indexes 0 through 3.
    ''' </summary>
    Dim arrMoneda(3) As String
    Dim arrFolioDocumento(10) As String

    ''' <summary>
    ''' The bound is the highest index, so valid indexes run 0 through 20.
    ''' </summary>
    Dim arrDatosPlantilla(20) As String '19 columna agregar -> sumando 1 hace 20

    ''' <summary>
    ''' InitializeComponent must run first so the controls exist before anything uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Closing through Me.Close follows the form's normal close sequence.
    ''' </summary>
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
