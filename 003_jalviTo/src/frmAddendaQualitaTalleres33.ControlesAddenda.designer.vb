Partial Class frmAddendaQualitaTalleres33
    Inherits Telerik.WinControls.UI.ShapedForm

    Friend WithEvents ContactoEmisorTelefono As Telerik.WinControls.UI.RadTextBox

    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ContactoEmisoreMail As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents ContactoEmisorNombre As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents CdgIntReceptor As Telerik.WinControls.UI.RadTextBox

    Friend WithEvents Label12 As System.Windows.Forms.Label

    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TpoCdgIntRe As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents ContactoReceptorNombre As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents ContactoReceptoreMail As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents ContactoReceptorTelefono As Telerik.WinControls.UI.RadTextBox

    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ContactoReceptorTipo As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents PolizaNumero As Telerik.WinControls.UI.RadTextBox

    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PolizaTipo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents PolizaInciso As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PolizaTipoCliente As System.Windows.Forms.ComboBox
    Friend WithEvents PolizaSiniestro As Telerik.WinControls.UI.RadTextBox

    Friend WithEvents PolizaReporte As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents vehiculoTipo As System.Windows.Forms.ComboBox
    Friend WithEvents VehiculoModelo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents VehiculoMarca As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents vehiculoPlaca As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents vehiculoColor As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents vehiculoSerie As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents vehiculoAnno As Telerik.WinControls.UI.RadTextBox

    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents montoManoObra As Telerik.WinControls.UI.RadTextBox

    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents montoRefacciones As Telerik.WinControls.UI.RadTextBox

    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents fechaEntregaRefacciones As Telerik.WinControls.UI.RadTextBox

    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents fechaFiniquito As Telerik.WinControls.UI.RadTextBox

    Friend WithEvents oficinaEntregaFactura As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents folioElectronico As Telerik.WinControls.UI.RadTextBox

    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents montoDeducible As Telerik.WinControls.UI.RadTextBox


    Friend WithEvents bancoDepositoDeducible As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents fechaDepositoDeducible As Telerik.WinControls.UI.RadTextBox

    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents folioFicha_ReferenciaDeducible As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents montoDemerito_Recupero As Telerik.WinControls.UI.RadTextBox

    Friend WithEvents bancoDepositoDemerito_Recupero As Telerik.WinControls.UI.RadTextBox

    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents fechaDepositoDemerito_Recupero As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents folioFicha_ReferenciaDemerito As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents folioElectronico3 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents folioElectronico2 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents folioElectronico1 As Telerik.WinControls.UI.RadTextBox

End Class
