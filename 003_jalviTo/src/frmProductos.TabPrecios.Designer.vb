Partial Class frmProductos
    Inherits Telerik.WinControls.UI.ShapedForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTabPrecios()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(309, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(50, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Sin Imp"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(79, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Sin Imp"
        '
        'txtPrecio17Con
        '
        Me.txtPrecio17Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio17Con.Location = New System.Drawing.Point(883, 94)
        Me.txtPrecio17Con.Name = "txtPrecio17Con"
        Me.txtPrecio17Con.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio17Con.TabIndex = 75
        Me.txtPrecio17Con.Tag = "Precio14"
        Me.txtPrecio17Con.Text = "0.00"
        Me.txtPrecio17Con.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecio13Con
        '
        Me.txtPrecio13Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio13Con.Location = New System.Drawing.Point(883, 70)
        Me.txtPrecio13Con.Name = "txtPrecio13Con"
        Me.txtPrecio13Con.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio13Con.TabIndex = 59
        Me.txtPrecio13Con.Tag = "Precio10"
        Me.txtPrecio13Con.Text = "0.00"
        Me.txtPrecio13Con.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecio9Con
        '
        Me.txtPrecio9Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio9Con.Location = New System.Drawing.Point(883, 46)
        Me.txtPrecio9Con.Name = "txtPrecio9Con"
        Me.txtPrecio9Con.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio9Con.TabIndex = 43
        Me.txtPrecio9Con.Tag = "Precio6"
        Me.txtPrecio9Con.Text = "0.00"
        Me.txtPrecio9Con.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecio5Con
        '
        Me.txtPrecio5Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio5Con.Location = New System.Drawing.Point(883, 22)
        Me.txtPrecio5Con.Name = "txtPrecio5Con"
        Me.txtPrecio5Con.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio5Con.TabIndex = 27
        Me.txtPrecio5Con.Tag = "PrecioMayorista"
        Me.txtPrecio5Con.Text = "0.00"
        Me.txtPrecio5Con.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecio20Con
        '
        Me.txtPrecio20Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio20Con.Location = New System.Drawing.Point(641, 118)
        Me.txtPrecio20Con.Name = "txtPrecio20Con"
        Me.txtPrecio20Con.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio20Con.TabIndex = 87
        Me.txtPrecio20Con.Tag = "Precio18"
        Me.txtPrecio20Con.Text = "0.00"
        Me.txtPrecio20Con.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecio16Con
        '
        Me.txtPrecio16Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio16Con.Location = New System.Drawing.Point(641, 94)
        Me.txtPrecio16Con.Name = "txtPrecio16Con"
        Me.txtPrecio16Con.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio16Con.TabIndex = 71
        Me.txtPrecio16Con.Tag = "Precio14"
        Me.txtPrecio16Con.Text = "0.00"
        Me.txtPrecio16Con.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecio12Con
        '
        Me.txtPrecio12Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio12Con.Location = New System.Drawing.Point(641, 70)
        Me.txtPrecio12Con.Name = "txtPrecio12Con"
        Me.txtPrecio12Con.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio12Con.TabIndex = 55
        Me.txtPrecio12Con.Tag = "Precio10"
        Me.txtPrecio12Con.Text = "0.00"
        Me.txtPrecio12Con.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecio8Con
        '
        Me.txtPrecio8Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio8Con.Location = New System.Drawing.Point(641, 46)
        Me.txtPrecio8Con.Name = "txtPrecio8Con"
        Me.txtPrecio8Con.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio8Con.TabIndex = 39
        Me.txtPrecio8Con.Tag = "Precio6"
        Me.txtPrecio8Con.Text = "0.00"
        Me.txtPrecio8Con.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecio4Con
        '
        Me.txtPrecio4Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio4Con.Location = New System.Drawing.Point(641, 22)
        Me.txtPrecio4Con.Name = "txtPrecio4Con"
        Me.txtPrecio4Con.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio4Con.TabIndex = 23
        Me.txtPrecio4Con.Tag = "PrecioMayorista"
        Me.txtPrecio4Con.Text = "0.00"
        Me.txtPrecio4Con.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecio19Con
        '
        Me.txtPrecio19Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio19Con.Location = New System.Drawing.Point(399, 118)
        Me.txtPrecio19Con.Name = "txtPrecio19Con"
        Me.txtPrecio19Con.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio19Con.TabIndex = 83
        Me.txtPrecio19Con.Tag = "Precio18"
        Me.txtPrecio19Con.Text = "0.00"
        Me.txtPrecio19Con.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecio15Con
        '
        Me.txtPrecio15Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio15Con.Location = New System.Drawing.Point(399, 94)
        Me.txtPrecio15Con.Name = "txtPrecio15Con"
        Me.txtPrecio15Con.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio15Con.TabIndex = 67
        Me.txtPrecio15Con.Tag = "Precio14"
        Me.txtPrecio15Con.Text = "0.00"
        Me.txtPrecio15Con.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecio11Con
        '
        Me.txtPrecio11Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio11Con.Location = New System.Drawing.Point(399, 70)
        Me.txtPrecio11Con.Name = "txtPrecio11Con"
        Me.txtPrecio11Con.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio11Con.TabIndex = 51
        Me.txtPrecio11Con.Tag = "Precio10"
        Me.txtPrecio11Con.Text = "0.00"
        Me.txtPrecio11Con.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecio7Con
        '
        Me.txtPrecio7Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio7Con.Location = New System.Drawing.Point(399, 46)
        Me.txtPrecio7Con.Name = "txtPrecio7Con"
        Me.txtPrecio7Con.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio7Con.TabIndex = 35
        Me.txtPrecio7Con.Tag = "Precio6"
        Me.txtPrecio7Con.Text = "0.00"
        Me.txtPrecio7Con.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecio3Con
        '
        Me.txtPrecio3Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio3Con.Location = New System.Drawing.Point(399, 22)
        Me.txtPrecio3Con.Name = "txtPrecio3Con"
        Me.txtPrecio3Con.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio3Con.TabIndex = 19
        Me.txtPrecio3Con.Tag = "PrecioMayorista"
        Me.txtPrecio3Con.Text = "0.00"
        Me.txtPrecio3Con.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecio18Con
        '
        Me.txtPrecio18Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio18Con.Location = New System.Drawing.Point(167, 118)
        Me.txtPrecio18Con.Name = "txtPrecio18Con"
        Me.txtPrecio18Con.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio18Con.TabIndex = 79
        Me.txtPrecio18Con.Tag = "Precio18"
        Me.txtPrecio18Con.Text = "0.00"
        Me.txtPrecio18Con.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecio14Con
        '
        Me.txtPrecio14Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio14Con.Location = New System.Drawing.Point(167, 94)
        Me.txtPrecio14Con.Name = "txtPrecio14Con"
        Me.txtPrecio14Con.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio14Con.TabIndex = 63
        Me.txtPrecio14Con.Tag = "Precio14"
        Me.txtPrecio14Con.Text = "0.00"
        Me.txtPrecio14Con.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecio10Con
        '
        Me.txtPrecio10Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio10Con.Location = New System.Drawing.Point(167, 70)
        Me.txtPrecio10Con.Name = "txtPrecio10Con"
        Me.txtPrecio10Con.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio10Con.TabIndex = 47
        Me.txtPrecio10Con.Tag = "Precio10"
        Me.txtPrecio10Con.Text = "0.00"
        Me.txtPrecio10Con.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecio6Con
        '
        Me.txtPrecio6Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio6Con.Location = New System.Drawing.Point(167, 46)
        Me.txtPrecio6Con.Name = "txtPrecio6Con"
        Me.txtPrecio6Con.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio6Con.TabIndex = 31
        Me.txtPrecio6Con.Tag = "Precio6"
        Me.txtPrecio6Con.Text = "0.00"
        Me.txtPrecio6Con.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrecioMayoristaCon
        '
        Me.txtPrecioMayoristaCon.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecioMayoristaCon.Location = New System.Drawing.Point(167, 22)
        Me.txtPrecioMayoristaCon.Name = "txtPrecioMayoristaCon"
        Me.txtPrecioMayoristaCon.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecioMayoristaCon.TabIndex = 15
        Me.txtPrecioMayoristaCon.Tag = "PrecioMayorista"
        Me.txtPrecioMayoristaCon.Text = "0.00"
        Me.txtPrecioMayoristaCon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(854, 6)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(20, 13)
        Me.Label61.TabIndex = 10
        Me.Label61.Text = "%"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(612, 5)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(20, 13)
        Me.Label60.TabIndex = 7
        Me.Label60.Text = "%"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(370, 6)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(20, 13)
        Me.Label59.TabIndex = 4
        Me.Label59.Text = "%"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(138, 6)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(20, 13)
        Me.Label58.TabIndex = 1
        Me.Label58.Text = "%"
        '
        'txtPrecio20
        '
        Me.txtPrecio20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio20.Location = New System.Drawing.Point(539, 118)
        Me.txtPrecio20.Name = "txtPrecio20"
        Me.txtPrecio20.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio20.TabIndex = 85
        Me.txtPrecio20.Tag = "Precio20"
        Me.txtPrecio20.Text = "0.00"
        Me.txtPrecio20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio20
        '
        Me.lblPrecio20.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio20.Location = New System.Drawing.Point(477, 120)
        Me.lblPrecio20.Name = "lblPrecio20"
        Me.lblPrecio20.Size = New System.Drawing.Size(62, 13)
        Me.lblPrecio20.TabIndex = 84
        Me.lblPrecio20.Text = "Precio 20:"
        Me.lblPrecio20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrecio16
        '
        Me.txtPrecio16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio16.Location = New System.Drawing.Point(539, 94)
        Me.txtPrecio16.Name = "txtPrecio16"
        Me.txtPrecio16.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio16.TabIndex = 69
        Me.txtPrecio16.Tag = "Precio16"
        Me.txtPrecio16.Text = "0.00"
        Me.txtPrecio16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio16
        '
        Me.lblPrecio16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio16.Location = New System.Drawing.Point(477, 95)
        Me.lblPrecio16.Name = "lblPrecio16"
        Me.lblPrecio16.Size = New System.Drawing.Size(62, 13)
        Me.lblPrecio16.TabIndex = 68
        Me.lblPrecio16.Text = "Precio 16:"
        Me.lblPrecio16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrecio19
        '
        Me.txtPrecio19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio19.Location = New System.Drawing.Point(296, 118)
        Me.txtPrecio19.Name = "txtPrecio19"
        Me.txtPrecio19.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio19.TabIndex = 81
        Me.txtPrecio19.Tag = "Precio19"
        Me.txtPrecio19.Text = "0.00"
        Me.txtPrecio19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio19
        '
        Me.lblPrecio19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio19.Location = New System.Drawing.Point(237, 120)
        Me.lblPrecio19.Name = "lblPrecio19"
        Me.lblPrecio19.Size = New System.Drawing.Size(62, 13)
        Me.lblPrecio19.TabIndex = 80
        Me.lblPrecio19.Text = "Precio 19:"
        Me.lblPrecio19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrecio18
        '
        Me.txtPrecio18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio18.Location = New System.Drawing.Point(66, 118)
        Me.txtPrecio18.Name = "txtPrecio18"
        Me.txtPrecio18.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio18.TabIndex = 77
        Me.txtPrecio18.Tag = "Precio18"
        Me.txtPrecio18.Text = "0.00"
        Me.txtPrecio18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio18
        '
        Me.lblPrecio18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio18.Location = New System.Drawing.Point(7, 121)
        Me.lblPrecio18.Name = "lblPrecio18"
        Me.lblPrecio18.Size = New System.Drawing.Size(62, 13)
        Me.lblPrecio18.TabIndex = 76
        Me.lblPrecio18.Text = "Precio 18:"
        Me.lblPrecio18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrecio17
        '
        Me.txtPrecio17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio17.Location = New System.Drawing.Point(783, 94)
        Me.txtPrecio17.Name = "txtPrecio17"
        Me.txtPrecio17.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio17.TabIndex = 73
        Me.txtPrecio17.Tag = "Precio17"
        Me.txtPrecio17.Text = "0.00"
        Me.txtPrecio17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio17
        '
        Me.lblPrecio17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio17.Location = New System.Drawing.Point(720, 95)
        Me.lblPrecio17.Name = "lblPrecio17"
        Me.lblPrecio17.Size = New System.Drawing.Size(62, 13)
        Me.lblPrecio17.TabIndex = 72
        Me.lblPrecio17.Text = "Precio 17:"
        Me.lblPrecio17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrecio13
        '
        Me.txtPrecio13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio13.Location = New System.Drawing.Point(783, 70)
        Me.txtPrecio13.Name = "txtPrecio13"
        Me.txtPrecio13.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio13.TabIndex = 57
        Me.txtPrecio13.Tag = "Precio13"
        Me.txtPrecio13.Text = "0.00"
        Me.txtPrecio13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio13
        '
        Me.lblPrecio13.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio13.Location = New System.Drawing.Point(720, 71)
        Me.lblPrecio13.Name = "lblPrecio13"
        Me.lblPrecio13.Size = New System.Drawing.Size(62, 13)
        Me.lblPrecio13.TabIndex = 56
        Me.lblPrecio13.Text = "Precio 13:"
        Me.lblPrecio13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrecio14
        '
        Me.txtPrecio14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio14.Location = New System.Drawing.Point(66, 94)
        Me.txtPrecio14.Name = "txtPrecio14"
        Me.txtPrecio14.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio14.TabIndex = 61
        Me.txtPrecio14.Tag = "Precio14"
        Me.txtPrecio14.Text = "0.00"
        Me.txtPrecio14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio14
        '
        Me.lblPrecio14.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio14.Location = New System.Drawing.Point(7, 97)
        Me.lblPrecio14.Name = "lblPrecio14"
        Me.lblPrecio14.Size = New System.Drawing.Size(62, 13)
        Me.lblPrecio14.TabIndex = 60
        Me.lblPrecio14.Text = "Precio 14:"
        Me.lblPrecio14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrecio15
        '
        Me.txtPrecio15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio15.Location = New System.Drawing.Point(296, 94)
        Me.txtPrecio15.Name = "txtPrecio15"
        Me.txtPrecio15.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio15.TabIndex = 65
        Me.txtPrecio15.Tag = "Precio15"
        Me.txtPrecio15.Text = "0.00"
        Me.txtPrecio15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio15
        '
        Me.lblPrecio15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio15.Location = New System.Drawing.Point(237, 95)
        Me.lblPrecio15.Name = "lblPrecio15"
        Me.lblPrecio15.Size = New System.Drawing.Size(62, 13)
        Me.lblPrecio15.TabIndex = 64
        Me.lblPrecio15.Text = "Precio 15:"
        Me.lblPrecio15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrecio9
        '
        Me.txtPrecio9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio9.Location = New System.Drawing.Point(783, 46)
        Me.txtPrecio9.Name = "txtPrecio9"
        Me.txtPrecio9.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio9.TabIndex = 41
        Me.txtPrecio9.Tag = "Precio9"
        Me.txtPrecio9.Text = "0.00"
        Me.txtPrecio9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio9
        '
        Me.lblPrecio9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio9.Location = New System.Drawing.Point(727, 47)
        Me.lblPrecio9.Name = "lblPrecio9"
        Me.lblPrecio9.Size = New System.Drawing.Size(55, 13)
        Me.lblPrecio9.TabIndex = 40
        Me.lblPrecio9.Text = "Precio 9:"
        Me.lblPrecio9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrecio12
        '
        Me.txtPrecio12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio12.Location = New System.Drawing.Point(539, 70)
        Me.txtPrecio12.Name = "txtPrecio12"
        Me.txtPrecio12.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio12.TabIndex = 53
        Me.txtPrecio12.Tag = "Precio12"
        Me.txtPrecio12.Text = "0.00"
        Me.txtPrecio12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio12
        '
        Me.lblPrecio12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio12.Location = New System.Drawing.Point(477, 71)
        Me.lblPrecio12.Name = "lblPrecio12"
        Me.lblPrecio12.Size = New System.Drawing.Size(62, 13)
        Me.lblPrecio12.TabIndex = 52
        Me.lblPrecio12.Text = "Precio 12:"
        Me.lblPrecio12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrecio11
        '
        Me.txtPrecio11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio11.Location = New System.Drawing.Point(296, 70)
        Me.txtPrecio11.Name = "txtPrecio11"
        Me.txtPrecio11.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio11.TabIndex = 49
        Me.txtPrecio11.Tag = "Precio11"
        Me.txtPrecio11.Text = "0.00"
        Me.txtPrecio11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio11
        '
        Me.lblPrecio11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio11.Location = New System.Drawing.Point(237, 74)
        Me.lblPrecio11.Name = "lblPrecio11"
        Me.lblPrecio11.Size = New System.Drawing.Size(62, 13)
        Me.lblPrecio11.TabIndex = 48
        Me.lblPrecio11.Text = "Precio 11:"
        Me.lblPrecio11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrecio10
        '
        Me.txtPrecio10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio10.Location = New System.Drawing.Point(66, 70)
        Me.txtPrecio10.Name = "txtPrecio10"
        Me.txtPrecio10.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio10.TabIndex = 45
        Me.txtPrecio10.Tag = "Precio10"
        Me.txtPrecio10.Text = "0.00"
        Me.txtPrecio10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio10
        '
        Me.lblPrecio10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio10.Location = New System.Drawing.Point(7, 73)
        Me.lblPrecio10.Name = "lblPrecio10"
        Me.lblPrecio10.Size = New System.Drawing.Size(62, 13)
        Me.lblPrecio10.TabIndex = 44
        Me.lblPrecio10.Text = "Precio 10:"
        Me.lblPrecio10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrecio6
        '
        Me.txtPrecio6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio6.Location = New System.Drawing.Point(66, 46)
        Me.txtPrecio6.Name = "txtPrecio6"
        Me.txtPrecio6.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio6.TabIndex = 29
        Me.txtPrecio6.Tag = "Precio6"
        Me.txtPrecio6.Text = "0.00"
        Me.txtPrecio6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio6
        '
        Me.lblPrecio6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio6.Location = New System.Drawing.Point(14, 49)
        Me.lblPrecio6.Name = "lblPrecio6"
        Me.lblPrecio6.Size = New System.Drawing.Size(55, 13)
        Me.lblPrecio6.TabIndex = 28
        Me.lblPrecio6.Text = "Precio 6:"
        Me.lblPrecio6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrecio7
        '
        Me.txtPrecio7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio7.Location = New System.Drawing.Point(296, 46)
        Me.txtPrecio7.Name = "txtPrecio7"
        Me.txtPrecio7.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio7.TabIndex = 33
        Me.txtPrecio7.Tag = "Precio7"
        Me.txtPrecio7.Text = "0.00"
        Me.txtPrecio7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio7
        '
        Me.lblPrecio7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio7.Location = New System.Drawing.Point(244, 48)
        Me.lblPrecio7.Name = "lblPrecio7"
        Me.lblPrecio7.Size = New System.Drawing.Size(55, 13)
        Me.lblPrecio7.TabIndex = 32
        Me.lblPrecio7.Text = "Precio 7:"
        Me.lblPrecio7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrecio8
        '
        Me.txtPrecio8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio8.Location = New System.Drawing.Point(539, 46)
        Me.txtPrecio8.Name = "txtPrecio8"
        Me.txtPrecio8.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio8.TabIndex = 37
        Me.txtPrecio8.Tag = "Precio8"
        Me.txtPrecio8.Text = "0.00"
        Me.txtPrecio8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio8
        '
        Me.lblPrecio8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio8.Location = New System.Drawing.Point(484, 49)
        Me.lblPrecio8.Name = "lblPrecio8"
        Me.lblPrecio8.Size = New System.Drawing.Size(55, 13)
        Me.lblPrecio8.TabIndex = 36
        Me.lblPrecio8.Text = "Precio 8:"
        Me.lblPrecio8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrecioMayorista
        '
        Me.txtPrecioMayorista.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecioMayorista.Location = New System.Drawing.Point(66, 22)
        Me.txtPrecioMayorista.Name = "txtPrecioMayorista"
        Me.txtPrecioMayorista.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecioMayorista.TabIndex = 13
        Me.txtPrecioMayorista.Tag = "PrecioMayorista"
        Me.txtPrecioMayorista.Text = "0.00"
        Me.txtPrecioMayorista.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio2
        '
        Me.lblPrecio2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio2.Location = New System.Drawing.Point(14, 25)
        Me.lblPrecio2.Name = "lblPrecio2"
        Me.lblPrecio2.Size = New System.Drawing.Size(55, 13)
        Me.lblPrecio2.TabIndex = 12
        Me.lblPrecio2.Text = "Precio 2:"
        Me.lblPrecio2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrecio5
        '
        Me.txtPrecio5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio5.Location = New System.Drawing.Point(783, 22)
        Me.txtPrecio5.Name = "txtPrecio5"
        Me.txtPrecio5.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio5.TabIndex = 25
        Me.txtPrecio5.Tag = "Precio5"
        Me.txtPrecio5.Text = "0.00"
        Me.txtPrecio5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio5
        '
        Me.lblPrecio5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio5.Location = New System.Drawing.Point(727, 25)
        Me.lblPrecio5.Name = "lblPrecio5"
        Me.lblPrecio5.Size = New System.Drawing.Size(55, 13)
        Me.lblPrecio5.TabIndex = 24
        Me.lblPrecio5.Text = "Precio 5:"
        Me.lblPrecio5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrecio4
        '
        Me.txtPrecio4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio4.Location = New System.Drawing.Point(539, 22)
        Me.txtPrecio4.Name = "txtPrecio4"
        Me.txtPrecio4.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio4.TabIndex = 21
        Me.txtPrecio4.Tag = "Precio4"
        Me.txtPrecio4.Text = "0.00"
        Me.txtPrecio4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio4
        '
        Me.lblPrecio4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio4.Location = New System.Drawing.Point(484, 25)
        Me.lblPrecio4.Name = "lblPrecio4"
        Me.lblPrecio4.Size = New System.Drawing.Size(55, 13)
        Me.lblPrecio4.TabIndex = 20
        Me.lblPrecio4.Text = "Precio 4:"
        Me.lblPrecio4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrecio3
        '
        Me.txtPrecio3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.txtPrecio3.Location = New System.Drawing.Point(296, 22)
        Me.txtPrecio3.Name = "txtPrecio3"
        Me.txtPrecio3.Size = New System.Drawing.Size(63, 18)
        Me.txtPrecio3.TabIndex = 17
        Me.txtPrecio3.Tag = "Precio3"
        Me.txtPrecio3.Text = "0.00"
        Me.txtPrecio3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrecio3
        '
        Me.lblPrecio3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio3.Location = New System.Drawing.Point(244, 25)
        Me.lblPrecio3.Name = "lblPrecio3"
        Me.lblPrecio3.Size = New System.Drawing.Size(55, 13)
        Me.lblPrecio3.TabIndex = 16
        Me.lblPrecio3.Text = "Precio 3:"
        Me.lblPrecio3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbImportar
        '
        Me.tbImportar.BackColor = System.Drawing.Color.AliceBlue
        Me.tbImportar.Controls.Add(Me.LinkLabel1)
        Me.tbImportar.Controls.Add(Me.lblRutaArchivoExcel)
        Me.tbImportar.Controls.Add(Me.btnGuardarImportar)
        Me.tbImportar.Controls.Add(Me.btnImportar)
        Me.tbImportar.Location = New System.Drawing.Point(4, 22)
        Me.tbImportar.Name = "tbImportar"
        Me.tbImportar.Size = New System.Drawing.Size(1057, 151)
        Me.tbImportar.TabIndex = 3
        Me.tbImportar.Text = "Importar"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(482, 51)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(208, 13)
        Me.LinkLabel1.TabIndex = 11
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Descargar plantilla para importar productos"
        '
        'lblRutaArchivoExcel
        '
        Me.lblRutaArchivoExcel.AutoSize = True
        Me.lblRutaArchivoExcel.Location = New System.Drawing.Point(30, 94)
        Me.lblRutaArchivoExcel.Name = "lblRutaArchivoExcel"
        Me.lblRutaArchivoExcel.Size = New System.Drawing.Size(71, 13)
        Me.lblRutaArchivoExcel.TabIndex = 10
        Me.lblRutaArchivoExcel.Text = "Archivo excel"
        '
        'btnGuardarImportar
        '
        Me.btnGuardarImportar.BackColor = System.Drawing.Color.Transparent
        Me.btnGuardarImportar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardarImportar.Enabled = False
        Me.btnGuardarImportar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuardarImportar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardarImportar.Image = My.Resources.Resources.Save
        Me.btnGuardarImportar.Location = New System.Drawing.Point(267, 42)
        Me.btnGuardarImportar.Name = "btnGuardarImportar"
        Me.btnGuardarImportar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGuardarImportar.Size = New System.Drawing.Size(185, 35)
        Me.btnGuardarImportar.TabIndex = 9
        Me.btnGuardarImportar.Text = "&Guardar"
        '
        'btnImportar
        '
        Me.btnImportar.BackColor = System.Drawing.Color.Transparent
        Me.btnImportar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImportar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnImportar.Image = My.Resources.Resources.export_excel_icon
        Me.btnImportar.Location = New System.Drawing.Point(30, 42)
        Me.btnImportar.Name = "btnImportar"
        Me.btnImportar.RootElement.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnImportar.Size = New System.Drawing.Size(214, 35)
        Me.btnImportar.TabIndex = 8
        Me.btnImportar.Text = "Seleccionar archivo Excel"
        '
        'tbUbicacion
        '
        Me.tbUbicacion.BackColor = System.Drawing.Color.AliceBlue
        Me.tbUbicacion.Controls.Add(Me.txtUbicacionNivel)
        Me.tbUbicacion.Controls.Add(Me.Label24)
        Me.tbUbicacion.Controls.Add(Me.txtUbicacionFila)
        Me.tbUbicacion.Controls.Add(Me.Label23)
        Me.tbUbicacion.Controls.Add(Me.txtUbicacionPasillo)
        Me.tbUbicacion.Controls.Add(Me.Label22)
        Me.tbUbicacion.Controls.Add(Me.txtUbicacionDescripcion)
        Me.tbUbicacion.Controls.Add(Me.Label21)
        Me.tbUbicacion.Location = New System.Drawing.Point(4, 22)
        Me.tbUbicacion.Name = "tbUbicacion"
        Me.tbUbicacion.Padding = New System.Windows.Forms.Padding(3)
        Me.tbUbicacion.Size = New System.Drawing.Size(1057, 151)
        Me.tbUbicacion.TabIndex = 4
        Me.tbUbicacion.Text = "Ubicación"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(52, 96)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(37, 13)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "Nivel:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(60, 70)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 13)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "Fila:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(43, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(46, 13)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "Pasillo:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(14, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(75, 13)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Descripción:"
        '
        'dgImportar
        '
        Me.dgImportar.AllowUserToAddRows = False
        Me.dgImportar.AllowUserToDeleteRows = False
        Me.dgImportar.AllowUserToOrderColumns = True
        Me.dgImportar.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        Me.dgImportar.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgImportar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgImportar.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgImportar.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgImportar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgImportar.GridColor = System.Drawing.SystemColors.HotTrack
        Me.dgImportar.Location = New System.Drawing.Point(13, 213)
        Me.dgImportar.Margin = New System.Windows.Forms.Padding(4)
        Me.dgImportar.MultiSelect = False
        Me.dgImportar.Name = "dgImportar"
        Me.dgImportar.ReadOnly = True
        Me.dgImportar.RowHeadersVisible = False
        Me.dgImportar.RowTemplate.Height = 24
        Me.dgImportar.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgImportar.Size = New System.Drawing.Size(1063, 242)
        Me.dgImportar.TabIndex = 16
        Me.dgImportar.Visible = False
        '
        'Column1
        '
        Me.Column1.Frozen = True
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column1.Text = "Movimientos"
        Me.Column1.ToolTipText = "Histórico de movimientos por fecha"
        Me.Column1.UseColumnTextForButtonValue = True
        Me.Column1.Width = 80
        '
        'dgProductos
        '
        Me.dgProductos.AllowUserToAddRows = False
        Me.dgProductos.AllowUserToDeleteRows = False
        Me.dgProductos.AllowUserToOrderColumns = True
        Me.dgProductos.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        Me.dgProductos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgProductos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgProductos.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgProductos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgProductos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgProductos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
    End Sub

End Class
