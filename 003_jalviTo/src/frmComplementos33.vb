''' <summary>
''' Shows a menu of links for one identifier and a type code, where each link opens another form as
''' a centered modal dialog. The constructor stores both values in fields. Load then reads the type
''' code to choose which links are visible: only LinkLabel10 when it is "P", otherwise LinkLabel1 to
''' LinkLabel9. Every link handler builds its dialog with the stored identifier, waits for it to
''' close, disposes it, forces a garbage collection and then closes this menu, so each time the menu
''' opens it serves at most one choice.
''' </summary>
Public Class frmComplementos33
    ''' <summary>
    ''' Passed unchanged to the constructor of every dialog this menu opens.
    ''' </summary>
    Dim vidFact As String
    ''' <summary>
    ''' Read only in Load to pick the visible links, and forwarded to the dialog opened by
    ''' LinkLabel7.
    ''' </summary>
    Dim vtipo As String
    Public Sub New(ByVal idfact As String, ByVal tipo As String)
        ' These appearance settings run before InitializeComponent, so any designer setting for
        ' the same properties would replace them.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        vidFact = idfact
        vtipo = tipo
    End Sub
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The same pattern repeats in every link handler below, and only the dialog type changes.
        Dim vfrm As frmComplementoDonativo33 = New frmComplementoDonativo33(vidFact)

        vfrm.StartPosition = FormStartPosition.CenterScreen
        ' ShowDialog blocks until the user closes the dialog, so the Dispose and Close below run
        ' only after the dialog is finished.
        vfrm.ShowDialog()
        vfrm.Dispose()
        vfrm = Nothing
        ' Forces a full collection after the dialog has been disposed and its reference cleared.
        GC.Collect()
        ' Closing the menu after the dialog returns means the user has to reopen it to pick
        ' another option.
        Me.Close()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Dim vfrm As frmComplementoServParcialesConst33 = New frmComplementoServParcialesConst33(vidFact)

        vfrm.StartPosition = FormStartPosition.CenterScreen
        vfrm.ShowDialog()
        vfrm.Dispose()
        vfrm = Nothing
        GC.Collect()
        Me.Close()
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Dim vfrm As frmComplementoINE33 = New frmComplementoINE33(vidFact)

        vfrm.StartPosition = FormStartPosition.CenterScreen
        vfrm.ShowDialog()
        vfrm.Dispose()
        vfrm = Nothing
        GC.Collect()
        Me.Close()
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Dim vfrm As frmComplementoLeyendasFiscales33 = New frmComplementoLeyendasFiscales33(vidFact)

        vfrm.StartPosition = FormStartPosition.CenterScreen
        vfrm.ShowDialog()
        vfrm.Dispose()
        vfrm = Nothing
        GC.Collect()
        Me.Close()
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Dim vfrm As frmComplementoDivisas33 = New frmComplementoDivisas33(vidFact)

        vfrm.StartPosition = FormStartPosition.CenterScreen
        vfrm.ShowDialog()
        vfrm.Dispose()
        vfrm = Nothing
        GC.Collect()
        Me.Close()
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Dim vfrm As frmComplementoDetallista33 = New frmComplementoDetallista33(vidFact)

        vfrm.StartPosition = FormStartPosition.CenterScreen
        vfrm.ShowDialog()
        vfrm.Dispose()
        vfrm = Nothing
        GC.Collect()
        Me.Close()
    End Sub

  
    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        Dim vfrm As frmComplementoCoordinados33 = New frmComplementoCoordinados33(vidFact)

        vfrm.StartPosition = FormStartPosition.CenterScreen
        vfrm.ShowDialog()
        vfrm.Dispose()
        vfrm = Nothing
        GC.Collect()
        Me.Close()
    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        Dim vfrm As frmComplementoPagoEnEspecie33 = New frmComplementoPagoEnEspecie33(vidFact)

        vfrm.StartPosition = FormStartPosition.CenterScreen
        vfrm.ShowDialog()
        vfrm.Dispose()
        vfrm = Nothing
        GC.Collect()
        Me.Close()
    End Sub

    Private Sub frmComplementos33_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Only the exact value "P" shows the single LinkLabel10. Any other value, including an
        ' empty string, shows LinkLabel1 to LinkLabel9 and hides LinkLabel10.
        If vtipo = "P" Then
            LinkLabel1.Visible = False
            LinkLabel2.Visible = False
            LinkLabel3.Visible = False
            LinkLabel4.Visible = False
            LinkLabel5.Visible = False
            LinkLabel6.Visible = False
            LinkLabel7.Visible = False
            LinkLabel8.Visible = False
            LinkLabel9.Visible = False
            LinkLabel10.Visible = True
        Else
            LinkLabel1.Visible = True
            LinkLabel2.Visible = True
            LinkLabel3.Visible = True
            LinkLabel4.Visible = True
            LinkLabel5.Visible = True
            LinkLabel6.Visible = True
            LinkLabel7.Visible = True
            LinkLabel8.Visible = True
            LinkLabel9.Visible = True
            LinkLabel10.Visible = False
        End If
    End Sub



    Private Sub LinkLabel10_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        ' LinkLabel10 can only be clicked when Load found vtipo equal to "P".
        Dim vfrm As frmComplementoPagos33 = New frmComplementoPagos33(vidFact)

        vfrm.StartPosition = FormStartPosition.CenterScreen
        vfrm.ShowDialog()
        vfrm.Dispose()
        vfrm = Nothing
        GC.Collect()
        Me.Close()
    End Sub

    Private Sub LinkLabel7_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        ' This is the only dialog that also gets vtipo. Because LinkLabel7 is hidden when vtipo is
        ' "P", the value it receives is never "P".
        Dim vfrm As frmComplementoComercioExterior33 = New frmComplementoComercioExterior33(vidFact, vtipo)

        vfrm.StartPosition = FormStartPosition.CenterScreen
        vfrm.ShowDialog()
        vfrm.Dispose()
        vfrm = Nothing
        GC.Collect()
        Me.Close()
    End Sub
End Class
