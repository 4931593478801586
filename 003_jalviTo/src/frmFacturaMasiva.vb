' Designer-side part of a Telerik shaped form that declares the form's grid column fields and some
' form-level state. Its Dispose override releases the components container before the base form
' cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFacturaMasiva
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False on finalizer calls, so components are released only on an
            ' explicit Dispose, and only if the container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is disposed even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so handlers elsewhere in the class can attach through Handles clauses.
    ''' </summary>
    Friend WithEvents clidFactura As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSerie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clFolio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clUUID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clRutaXML As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clImporte As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eliminar As System.Windows.Forms.DataGridViewImageColumn

    Dim cargando As Boolean
    Dim EsCFD As Boolean

    Dim arrDatosPlantilla() As String
    ''' <summary>
    ''' Unlike the other arrays, this one is Public, so code outside the form can read or replace
    ''' it.
    ''' </summary>
    Public arrMoneda() As String
    Dim arrFolioDocumento() As String

    Dim imagen As Bitmap

End Class
