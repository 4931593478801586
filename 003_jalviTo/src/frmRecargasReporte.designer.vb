<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecargasReporte
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents RadPanelBarGroupElement1 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadLabel12 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents RadLabel24 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTextBox1 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox2 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents RadTextBox3 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox4 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox5 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel25 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel26 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTextBox6 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel27 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTextBox7 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel28 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTextBox8 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel29 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTextBox9 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox10 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel31 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel32 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTextBox11 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox12 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel33 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTextBox13 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel34 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTextBox14 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel35 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTextBox15 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox16 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox17 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel36 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTextBox18 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel37 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel38 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTextBox19 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel39 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTextBox20 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel40 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel41 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTextBox21 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel42 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTextBox22 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox23 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents RadTextBox24 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents RadLabel43 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel44 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTextBox25 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox26 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents RadLabel45 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel46 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel47 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadButton1 As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadLabel48 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel49 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTextBox27 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox28 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel50 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RadTextBox29 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox30 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadButton2 As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadTextBox31 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel51 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadTextBox32 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RadLabel52 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents RadTextBox33 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel53 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents RadTextBox34 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel54 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents RadButton3 As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadButton4 As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents dtpFecha As Telerik.WinControls.UI.RadDateTimePicker
    Friend WithEvents btnExport As Telerik.WinControls.UI.RadButton
    Friend WithEvents clTransID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clFecha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clCarrier As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTelefono As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clFolio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clEstatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clMonto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clCargo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clAbono As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clBolsa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clComision As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSaldoFinal As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
