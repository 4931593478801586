' Lets a waiter pick a dining zone and then a table, and opens the order, people-count,
' account-closing and options dialogs for it. Load builds one button per active zone. Clicking a
' zone calls PintaMesas, which rebuilds the table buttons from the database and stores each
' table's id, occupancy value and people count in the button's Tag, Name and
' AccessibleDescription. Clicking a table copies those values into the selection fields and
' enables or disables the order and close-account buttons, and the dialogs are opened with the
' selection fields. Shared flags cierrame and DesdeComanda are cleared before a dialog opens and
' checked after it returns, to decide whether this form closes or repaints the tables.
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmZonasMesas
    Dim ld_idMesero As Integer
    Dim ld_NombreMesero As String
    ''' <summary>
    ''' Zone whose tables are on screen. It is 0 until a zone button is clicked, and every repaint
    ''' after a dialog reuses it.
    ''' </summary>
    Dim ld_idZonaSeleccionada As Integer
    ''' <summary>
    ''' Id of the selected table, taken from the button Tag. It is reset to 0 on a zone change,
    ''' which the dialog handlers treat as no selection.
    ''' </summary>
    Dim ld_idMesaSeleccionada As Integer
    ''' <summary>
    ''' True when the selected table has orders. It decides whether the people-count dialog is shown
    ''' and whether the account can be closed.
    ''' </summary>
    Dim ld_MesaOcupada As Boolean

    ''' <summary>
    ''' Stores the waiter passed in so the labels and every dialog opened from here receive it. The
    ''' rounded shape and border are set before InitializeComponent runs.
    ''' </summary>
    Public Sub New(vidMesero As Integer, vNombreMesero As String)

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        ld_NombreMesero = vNombreMesero
        ld_idMesero = vidMesero
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Wired to MouseDown rather than DoubleClick, and acts only on the second press (e.Clicks =
    ''' 2). The first press has already raised Click, so the selection fields come from
    ''' botonMesa_Click. A closed account ends the handler silently; a free table first asks for the
    ''' people count, then AbrirComanda opens the order.
    ''' </summary>
    Private Sub botonMesa_DoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs)

        If e.Clicks = 2 Then
            Dim boton As Button
            boton = CType(sender, System.Windows.Forms.Button)
            ' AccessibleDescription carries the stored people count from PintaMesas. It goes into
            ' the shared vCantidadPersonas before any people-count dialog opens.
            vCantidadPersonas = boton.AccessibleDescription()
            cierrame = False
            DesdeComanda = False
            Dim Cerrada As Integer = fnCuentaCerrada(ld_idMesaSeleccionada)
            If Cerrada > 0 Then
                Exit Sub
            End If
            If ld_MesaOcupada = False Then
                Dim frmPersonas As New frmCantidadPersonas
                frmPersonas.StartPosition = FormStartPosition.CenterScreen
                frmPersonas.ShowDialog()
                frmPersonas.Dispose()
                frmPersonas = Nothing
            End If
            AbrirComanda()
        End If
    End Sub

    ''' <summary>
    ''' Copies the clicked table's values into the selection fields and label, then decides which
    ''' actions are allowed. An administrator ("1") on an occupied table can always close the
    ''' account and can add orders until it is closed. An occupied table whose Name differs from
    ''' this waiter's id is refused with a message. Otherwise both buttons are enabled, with orders
    ''' allowed only while the account is open.
    ''' </summary>
    Private Sub botonMesa_Click(sender As Object, e As EventArgs)

        cierrame = False
        DesdeComanda = False
        Dim boton As Button
        boton = CType(sender, System.Windows.Forms.Button)
        Dim NoMesero As String = ""
        ' Name holds the occupancy value from the table query, and it is passed here to look up
        ' the waiter name shown under the table.
        NoMesero = fnDameNombreMesero(boton.Name)
        ' Implicit string-to-Boolean conversion: "0" gives False and any other number gives True.
        ld_MesaOcupada = boton.Name
        vCantidadPersonas = boton.AccessibleDescription()
        ld_idMesaSeleccionada = boton.Tag()
        lblMesaSeleccionada.Text = "Mesa seleccionada: " + boton.Text + Chr(13) + NoMesero
        Dim CuentaCerrada As Integer
        CuentaCerrada = fnCuentaCerrada(ld_idMesaSeleccionada)
        If DatosMesero.Administrador = "1" And ld_MesaOcupada = True Then
            btnCerrarCuenta.Enabled = True
            If CuentaCerrada > 0 Then
                btnComanda.Enabled = False
            Else
                btnComanda.Enabled = True
            End If

        ElseIf ld_idMesero <> boton.Name And ld_MesaOcupada = True Then
            ' Reached when the table's Name value, compared as a number, is not this waiter's id.
            ' For example, Name "7" with ld_idMesero 3 disables both actions.
            datos.ShowErrorMessage("Mesa asignada al mesero: " + NoMesero, DatosEmpresa.Nombre)
            btnComanda.Enabled = False
            btnCerrarCuenta.Enabled = False
        Else
            btnComanda.Enabled = True
            btnCerrarCuenta.Enabled = True
            If CuentaCerrada > 0 Then
                btnComanda.Enabled = False
            End If
        End If

    End Sub


    ''' <summary>
    ''' Opens the order dialog for the selected zone and table. It first refuses a missing selection
    ''' or a table whose account is already closing.
    ''' </summary>
    Private Sub AbrirComanda()
        ' Cleared before the dialog so that only a value set while it is open triggers the repaint
        ' below.
        DesdeComanda = False
        ' For an Integer, Nothing is 0, so this catches the reset made by botonZona_Click.
        If ld_idMesaSeleccionada = Nothing Then
            datos.ShowErrorMessage("Seleccione Mesa", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim CuentaCerrada As Integer
        CuentaCerrada = fnCuentaCerrada(ld_idMesaSeleccionada)
        If CuentaCerrada > 0 Then
            datos.ShowErrorMessage("Esta Mesa ya está en proceso de cierre de cuenta. No se puede agregar mas comandas.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim frmComandas As New frmComandero(ld_idMesero, ld_NombreMesero, ld_idZonaSeleccionada, ld_idMesaSeleccionada)
        frmComandas.StartPosition = FormStartPosition.CenterScreen
        frmComandas.ShowDialog()
        frmComandas.Dispose()
        frmComandas = Nothing
        ' cierrame is cleared by the table click handlers. If it is True once the dialog returns,
        ' this form closes too.
        If cierrame Then
            Me.Close()
        End If
        If DesdeComanda Then
            PintaMesas(ld_idZonaSeleccionada)
        End If


    End Sub

    Private Sub btnComanda_Click(sender As Object, e As EventArgs) Handles btnComanda.Click
        ' As on a double click, a free table asks for the number of people before its order opens.
        If ld_MesaOcupada = False Then
            Dim frmPersonas As New frmCantidadPersonas
            frmPersonas.StartPosition = FormStartPosition.CenterScreen
            frmPersonas.ShowDialog()
            frmPersonas.Dispose()
            frmPersonas = Nothing
        End If
        AbrirComanda()

    End Sub


    ''' <summary>
    ''' Selects a zone from the button Tag, clears the table selection and label, and redraws that
    ''' zone's tables.
    ''' </summary>
    Private Sub botonZona_Click(sender As Object, e As EventArgs)
        Dim Consec As Integer = 0
        Dim boton As Button
        boton = CType(sender, System.Windows.Forms.Button)
        ld_idZonaSeleccionada = boton.Tag()
        ' Resetting to 0 makes the order and close-account handlers refuse to act until a table in
        ' the new zone is clicked.
        ld_idMesaSeleccionada = 0
        lblZonaSeleccionada.Text = "Zona seleccionada: " + boton.Text
        lblMesaSeleccionada.Text = ""
        PintaMesas(ld_idZonaSeleccionada)
    End Sub

    ''' <summary>
    ''' Fills the labels and shows the options and close-account buttons according to the waiter's
    ''' permissions. It then builds one zone button per active zone.
    ''' </summary>
    Private Sub frmZonasMesas_Load(sender As Object, e As EventArgs) Handles Me.Load

        lblNombreMesero.Text = "Mesero: " + ld_NombreMesero
        lblZonaSeleccionada.Text = ""
        lblMesaSeleccionada.Text = ""
        btnMasOpciones.Visible = DatosMesero.Administrador
        btnCerrarCuenta.Visible = DatosMesero.PuedeCobrar Or DatosMesero.PuedeImprimirCuenta

        Dim conne As New SqlConnection(StringConection)
        Try
            conne.Open()
            ' Zone buttons run in one row from x=10, 110 apart (100 wide plus a 10 gap), at 10,
            ' 120, 230 and so on. They never wrap.
            Dim lefPosicion As Integer = 10
            Dim sqlZonas As String = "SELECT idZona,Nombre,isnull(idApp,0) as idApp FROM RestaurantZonaMesas Where Estatus='A' "
            Dim cmdZonas As New SqlCommand(sqlZonas, conne)
            Dim drd As SqlDataReader = cmdZonas.ExecuteReader()
            Do While drd.Read()
                Dim botonZona As New Button()
                botonZona.Text = drd.Item("Nombre")
                botonZona.Name = drd.Item("Nombre")
                botonZona.Tag = drd.Item("idZona")
                botonZona.AccessibleDescription = drd.Item("idApp")
                botonZona.ForeColor = Color.Black
                botonZona.Width = 100
                botonZona.Height = 100
                botonZona.Left = lefPosicion
                botonZona.Top = 10
                botonZona.Font = New Font("Microsoft Sans Serif", 14.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                botonZona.FlatStyle = FlatStyle.Flat
                ' Alpha 0 makes the border and the hover and pressed colours transparent, so only
                ' the background image shows.
                botonZona.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
                botonZona.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
                botonZona.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
                botonZona.BackgroundImage = My.Resources.ZonaDisponible
                botonZona.BackgroundImageLayout = ImageLayout.Stretch
                botonZona.FlatAppearance.BorderSize = 0
                lefPosicion = lefPosicion + 110
                panelZonas.Controls.Add(botonZona)
                AddHandler botonZona.Click, AddressOf botonZona_Click
            Loop
            drd.Close()
        Finally
            If conne IsNot Nothing Then
                conne.Dispose()
            End If
        End Try

    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds the table buttons for one zone: it removes the old ones, reads the zone's active
    ''' tables, and lays out 120-pixel buttons on a 130-pixel grid. Each button keeps its table id
    ''' in Tag, the occupancy value in Name and the people count in AccessibleDescription, which
    ''' botonMesa_Click reads back.
    ''' </summary>
    Public Sub PintaMesas(vidZonaSel As Integer)
        Dim CantidadMesas As Integer
        ' Buttons per row, rounded down: a 700-pixel panel gives 5. Under 130 pixels this is 0,
        ' the counter never matches, and all tables stay in one row.
        CantidadMesas = Int(panelMesas.Width / 130)
        Dim contador As Integer
        Dim topPosicion As Integer = 10
        Dim lefPosicion As Integer = 10
        contador = 0
        ' Walks backwards so that removing a control does not shift the ones still to be visited.
        ' Only Buttons are removed, so other controls stay.
        For i As Integer = panelMesas.Controls.Count - 1 To 0 Step -1
            Dim x As Control = panelMesas.Controls(i)

            If TypeOf (x) Is System.Windows.Forms.Button Then
                panelMesas.Controls.Remove(x)
                x.Dispose()
            End If
        Next

        Dim conne As New SqlConnection(StringConection)
        Try
            conne.Open()
            Using command As SqlCommand = conne.CreateCommand()
                Try
                    With command
                        .Connection = conne
                        .CommandType = CommandType.Text
                        ' fnRestaurantMesaOcupada gives the occupancy value, with 0 when it
                        ' returns null. NOLOCK reads without waiting on locks held by other
                        ' sessions.
                        .CommandText = "select M.idMesa,M.Nombre,Z.idZona,Z.Nombre as Zona,M.Estatus,isnull(dbo.fnRestaurantMesaOcupada(idMesa),0) as Ocupada, isnull(M.cantidadPersonas,0) as CantidadPersonas from RestaurantMesas M  with (NOLOCK) inner join RestaurantZonaMesas Z  with (NOLOCK) on M.idZona =Z.idZona Where M.Estatus='A' and M.idZona = @idZona order by Z.idZona"
                        .Parameters.AddWithValue("@idZona", vidZonaSel)
                        Dim drd As SqlDataReader = .ExecuteReader()

                        Do While drd.Read()


                            Dim botonMesa As New Button()
                            botonMesa.Text = drd.Item("Nombre")
                            botonMesa.ForeColor = Color.Black
                            botonMesa.Font = New Font("Microsoft Sans Serif", 14.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                            botonMesa.Name = drd.Item("Ocupada")
                            botonMesa.Tag = drd.Item("idMesa")
                            botonMesa.AccessibleDescription = drd.Item("CantidadPersonas")
                            botonMesa.Width = 120
                            botonMesa.Height = 120
                            botonMesa.Left = lefPosicion
                            botonMesa.Top = topPosicion
                            botonMesa.FlatStyle = FlatStyle.Flat
                            botonMesa.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
                            botonMesa.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
                            botonMesa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
                            botonMesa.BackgroundImageLayout = ImageLayout.Stretch
                            botonMesa.FlatAppearance.BorderSize = 0
                            ' A closed account overrides either image below, so three states are
                            ' drawn: free, occupied and closing.
                            If drd.Item("Ocupada") = "0" Then
                                botonMesa.BackgroundImage = My.Resources.Disponible
                            Else
                                botonMesa.BackgroundImage = My.Resources.Ocupado
                            End If
                            Dim CuentaCerrada As Integer
                            CuentaCerrada = fnCuentaCerrada(botonMesa.Tag())
                            If CuentaCerrada > 0 Then
                                botonMesa.BackgroundImage = My.Resources.NoDisponible
                            End If
                            lefPosicion = lefPosicion + 130
                            panelMesas.Controls.Add(botonMesa)
                            AddHandler botonMesa.Click, AddressOf botonMesa_Click
                            ' Both handlers are attached: Click makes the selection and MouseDown
                            ' gives the double-click action.
                            AddHandler botonMesa.MouseDown, AddressOf botonMesa_DoubleClick
                            contador = contador + 1
                            ' After CantidadMesas buttons, layout returns to x=10 and moves down
                            ' one 130-pixel row.
                            If contador = CantidadMesas Then
                                contador = 0
                                lefPosicion = 10
                                topPosicion = topPosicion + 130
                            End If
                        Loop
                        drd.Close()
                    End With
                Catch ex As Exception
                    ' Errors are shown to the user rather than thrown, and buttons already added
                    ' stay on the panel.
                    datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Finally
                    If conne.State = ConnectionState.Open Then
                        conne.Close()
                    End If

                End Try
            End Using
        Finally
            If conne IsNot Nothing Then
                conne.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Opens the account-closing dialog for an occupied selected table. Afterwards it closes this
    ''' form if cierrame is True and redraws the zone's tables so the table's new state shows.
    ''' </summary>
    Private Sub btnCerrarCuenta_Click(sender As Object, e As EventArgs) Handles btnCerrarCuenta.Click
        If ld_idMesaSeleccionada = Nothing Then
            datos.ShowErrorMessage("Seleccione Mesa", DatosEmpresa.Nombre)
            Exit Sub
        End If

        If ld_MesaOcupada = False Then
            datos.ShowErrorMessage("Esta mesa no tiene comandas.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        Dim frmCerrarC As New frmCerrarCuenta(ld_idMesero, ld_NombreMesero, ld_idZonaSeleccionada, ld_idMesaSeleccionada)
        frmCerrarC.StartPosition = FormStartPosition.CenterScreen
        frmCerrarC.ShowDialog()

        frmCerrarC = Nothing
        If cierrame Then
            Me.Close()
        End If
        PintaMesas(ld_idZonaSeleccionada)
    End Sub

    ''' <summary>
    ''' Opens the options dialog and redraws the current zone afterwards. With no zone chosen yet
    ''' the id is 0, so the panel only shows tables whose zone is 0.
    ''' </summary>
    Private Sub btnMasOpciones_Click(sender As Object, e As EventArgs) Handles btnMasOpciones.Click
        Dim frmOpciones As New frmMasOpciones(ld_idMesero, ld_NombreMesero)
        frmOpciones.StartPosition = FormStartPosition.CenterScreen
        frmOpciones.ShowDialog()
        frmOpciones.Dispose()
        frmOpciones = Nothing
        PintaMesas(ld_idZonaSeleccionada)
    End Sub
End Class
