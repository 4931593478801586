' Routes key presses from the four amount fields of this addenda form through one shared handler,
' so every field gets the same keystroke check.
Imports ClassCFDi
Imports Telerik.WinControls
Imports ADODB
Imports Telerik.WinControls.UI
Imports ClassMetodosBD
Imports System.Security.Cryptography
Imports Ionic.Zip
Imports ClassCFDi.Transform
Imports ClassCFDi.GeneraXML
Partial Public Class frmAddendaQualitaTalleres33
    Inherits Telerik.WinControls.UI.ShapedForm

    Private Sub montoRefacciones_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles montoManoObra.KeyPress, montoRefacciones.KeyPress, montoDeducible.KeyPress, montoDemerito_Recupero.KeyPress
        ' Passing sender and e unchanged lets NumConFracPositivos see both the key and the field
        ' that raised it, so one routine serves all four controls.
        NumConFracPositivos(sender, e)
    End Sub

End Class
