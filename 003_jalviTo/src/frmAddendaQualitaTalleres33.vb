<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAddendaQualitaTalleres33
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Dispose always runs, even if disposing the
        ' component container throws. That way the form's own handle and child controls are still
        ' released.
        Try
            ' When disposing is False, the call comes from the finalizer. Other managed objects
            ' may already be finalized by then, so only the True path touches the container. The
            ' null check is needed because components stays Nothing until something assigns it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This is called with the same disposing flag that came in, so the base class follows
            ' the same managed or finalizer path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

  ''' <summary>
  ''' All eight fields are declared As String in this single statement. Each one starts as Nothing,
  ''' not as an empty string, until code assigns it. Any read that can happen before that assignment
  ''' has to allow for Nothing. They are Private, so they cannot be reached from outside this class,
  ''' unlike the Friend controls above.
  ''' </summary>
  Private vidFact, tipo, serie, folio, fechaSAT, formaPago, idCliente, uuid As String

End Class
