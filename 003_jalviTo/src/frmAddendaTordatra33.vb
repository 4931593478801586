' Declares the designer half of a Telerik shaped form that collects text fields and shows rows in
' a standard WinForms grid with delete-button columns. Dispose releases the designer's component
' container before handing off to the base form. Control fields are declared WithEvents, so
' methods in any part of this partial class can bind to their events through Handles clauses.
Imports Telerik.WinControls.UI
Imports Telerik.WinControls
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAddendaTordatra33
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone. The container can also be Nothing when the designer never created one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs last in every case, so the base shaped form can release its own resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents on each control field is what permits Handles clauses for that control.
    ''' </summary>
    Friend WithEvents txtmaterial_number As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtorder_value As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtmaterial_description As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtcontainer_number As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtsemana_facturar As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtcomments As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtimporte_retencion As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtiva_importe As Telerik.WinControls.UI.RadTextBox
    ''' <summary>
    ''' Grid column fields, including a button column that raises CellContentClick on its owning
    ''' grid when clicked.
    ''' </summary>
    Friend WithEvents Eliminar As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents clretencion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnAgregar As Telerik.WinControls.UI.RadButton
    Friend WithEvents dgTordatra As System.Windows.Forms.DataGridView
    Friend WithEvents EliminarTordatra As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents cl1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cl22 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level declares a Private field, visible to every part of this partial class.
    ''' </summary>
    Dim vidFact As String
End Class
