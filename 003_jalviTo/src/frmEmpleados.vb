' Declares the designer half of a partial form class derived from Telerik's ShapedForm. It
' releases the designer's component container on disposal and declares the form's controls as
' WithEvents fields, so handlers elsewhere in the class can bind to them. It also holds two
' Boolean state flags.
Imports System.Windows.Forms
Imports ClassCFDi
Imports Telerik.WinControls.Themes
Imports System.Drawing
Imports ClassCFDi.GenCFDi.Complementos.Nomina

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmEmpleados
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if releasing the component
        ' container throws.
        Try
            ' Components are released only on an explicit dispose, not during finalization, and
            ' only if the designer created the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RadLabel20 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel26 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txteMail As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel27 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents RadLabel30 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel28 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnPlantillaRecibo As Telerik.WinControls.UI.RadButton
    Friend WithEvents clRecibos As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents RadLabel29 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel31 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtClavePais As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtClaveEstado As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtRfcPatronOrigen As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel23 As Telerik.WinControls.UI.RadLabel

#Region "Declaraciones"
    ''' <summary>
    ''' Both flags start as False, the default for Boolean fields, until other code in the class
    ''' assigns them.
    ''' </summary>
    Public HuboCambios As Boolean
    Private cargando As Boolean

#End Region

End Class
