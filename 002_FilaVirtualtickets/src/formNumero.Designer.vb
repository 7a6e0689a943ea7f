<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formNumero
	Inherits System.Windows.Forms.Form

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

	'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
	'Se puede modificar usando el Diseñador de Windows Forms.  
	'No lo modifique con el editor de código.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Me.bt1 = New System.Windows.Forms.Button()
        Me.bt2 = New System.Windows.Forms.Button()
        Me.bt3 = New System.Windows.Forms.Button()
        Me.bt4 = New System.Windows.Forms.Button()
        Me.bt5 = New System.Windows.Forms.Button()
        Me.bt6 = New System.Windows.Forms.Button()
        Me.bt7 = New System.Windows.Forms.Button()
        Me.bt8 = New System.Windows.Forms.Button()
        Me.bt9 = New System.Windows.Forms.Button()
        Me.bt0 = New System.Windows.Forms.Button()
        Me.btok = New System.Windows.Forms.Button()
        Me.IconButton1 = New FontAwesome.Sharp.IconButton()
        Me.btBorrar = New FontAwesome.Sharp.IconButton()
        Me.Titulo = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.txtNumero = New System.Windows.Forms.Label()
        Me.btVolver = New FontAwesome.Sharp.IconButton()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'bt1
        '
        Me.bt1.BackColor = System.Drawing.Color.Silver
        Me.bt1.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.bt1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.bt1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bt1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt1.Font = New System.Drawing.Font("Calibri", 35.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(254, Byte))
        Me.bt1.ForeColor = System.Drawing.Color.White
        Me.bt1.Location = New System.Drawing.Point(244, 198)
        Me.bt1.Name = "bt1"
        Me.bt1.Size = New System.Drawing.Size(80, 80)
        Me.bt1.TabIndex = 0
        Me.bt1.Text = "1"
        Me.bt1.UseVisualStyleBackColor = True
        '
        'bt2
        '
        Me.bt2.BackColor = System.Drawing.Color.Silver
        Me.bt2.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.bt2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.bt2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bt2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt2.Font = New System.Drawing.Font("Calibri", 35.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(254, Byte))
        Me.bt2.ForeColor = System.Drawing.Color.White
        Me.bt2.Location = New System.Drawing.Point(330, 198)
        Me.bt2.Name = "bt2"
        Me.bt2.Size = New System.Drawing.Size(80, 80)
        Me.bt2.TabIndex = 1
        Me.bt2.Text = "2"
        Me.bt2.UseVisualStyleBackColor = True
        '
        'bt3
        '
        Me.bt3.BackColor = System.Drawing.Color.Silver
        Me.bt3.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.bt3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.bt3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bt3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt3.Font = New System.Drawing.Font("Calibri", 35.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(254, Byte))
        Me.bt3.ForeColor = System.Drawing.Color.White
        Me.bt3.Location = New System.Drawing.Point(416, 198)
        Me.bt3.Name = "bt3"
        Me.bt3.Size = New System.Drawing.Size(80, 80)
        Me.bt3.TabIndex = 2
        Me.bt3.Text = "3"
        Me.bt3.UseVisualStyleBackColor = True
        '
        'bt4
        '
        Me.bt4.BackColor = System.Drawing.Color.Silver
        Me.bt4.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.bt4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.bt4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bt4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt4.Font = New System.Drawing.Font("Calibri", 35.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(254, Byte))
        Me.bt4.ForeColor = System.Drawing.Color.White
        Me.bt4.Location = New System.Drawing.Point(244, 284)
        Me.bt4.Name = "bt4"
        Me.bt4.Size = New System.Drawing.Size(80, 80)
        Me.bt4.TabIndex = 3
        Me.bt4.Text = "4"
        Me.bt4.UseVisualStyleBackColor = True
        '
        'bt5
        '
        Me.bt5.BackColor = System.Drawing.Color.Silver
        Me.bt5.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.bt5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.bt5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bt5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt5.Font = New System.Drawing.Font("Calibri", 35.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(254, Byte))
        Me.bt5.ForeColor = System.Drawing.Color.White
        Me.bt5.Location = New System.Drawing.Point(330, 284)
        Me.bt5.Name = "bt5"
        Me.bt5.Size = New System.Drawing.Size(80, 80)
        Me.bt5.TabIndex = 4
        Me.bt5.Text = "5"
        Me.bt5.UseVisualStyleBackColor = True
        '
        'bt6
        '
        Me.bt6.BackColor = System.Drawing.Color.Silver
        Me.bt6.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.bt6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.bt6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bt6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt6.Font = New System.Drawing.Font("Calibri", 35.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(254, Byte))
        Me.bt6.ForeColor = System.Drawing.Color.White
        Me.bt6.Location = New System.Drawing.Point(416, 284)
        Me.bt6.Name = "bt6"
        Me.bt6.Size = New System.Drawing.Size(80, 80)
        Me.bt6.TabIndex = 5
        Me.bt6.Text = "6"
        Me.bt6.UseVisualStyleBackColor = True
        '
        'bt7
        '
        Me.bt7.BackColor = System.Drawing.Color.Silver
        Me.bt7.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.bt7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.bt7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bt7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt7.Font = New System.Drawing.Font("Calibri", 35.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(254, Byte))
        Me.bt7.ForeColor = System.Drawing.Color.White
        Me.bt7.Location = New System.Drawing.Point(244, 370)
        Me.bt7.Name = "bt7"
        Me.bt7.Size = New System.Drawing.Size(80, 80)
        Me.bt7.TabIndex = 6
        Me.bt7.Text = "7"
        Me.bt7.UseVisualStyleBackColor = True
        '
        'bt8
        '
        Me.bt8.BackColor = System.Drawing.Color.Silver
        Me.bt8.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.bt8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.bt8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bt8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt8.Font = New System.Drawing.Font("Calibri", 35.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(254, Byte))
        Me.bt8.ForeColor = System.Drawing.Color.White
        Me.bt8.Location = New System.Drawing.Point(330, 370)
        Me.bt8.Name = "bt8"
        Me.bt8.Size = New System.Drawing.Size(80, 80)
        Me.bt8.TabIndex = 7
        Me.bt8.Text = "8"
        Me.bt8.UseVisualStyleBackColor = True
        '
        'bt9
        '
        Me.bt9.BackColor = System.Drawing.Color.Silver
        Me.bt9.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.bt9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.bt9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bt9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt9.Font = New System.Drawing.Font("Calibri", 35.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(254, Byte))
        Me.bt9.ForeColor = System.Drawing.Color.White
        Me.bt9.Location = New System.Drawing.Point(416, 370)
        Me.bt9.Name = "bt9"
        Me.bt9.Size = New System.Drawing.Size(80, 80)
        Me.bt9.TabIndex = 8
        Me.bt9.Text = "9"
        Me.bt9.UseVisualStyleBackColor = True
        '
        'bt0
        '
        Me.bt0.BackColor = System.Drawing.Color.Silver
        Me.bt0.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.bt0.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.bt0.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bt0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt0.Font = New System.Drawing.Font("Calibri", 35.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(254, Byte))
        Me.bt0.ForeColor = System.Drawing.Color.White
        Me.bt0.Location = New System.Drawing.Point(330, 456)
        Me.bt0.Name = "bt0"
        Me.bt0.Size = New System.Drawing.Size(80, 80)
        Me.bt0.TabIndex = 9
        Me.bt0.Text = "0"
        Me.bt0.UseVisualStyleBackColor = True
        '
        'btok
        '
        Me.btok.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btok.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btok.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.btok.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btok.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btok.Font = New System.Drawing.Font("Calibri", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(254, Byte))
        Me.btok.ForeColor = System.Drawing.Color.White
        Me.btok.Location = New System.Drawing.Point(502, 284)
        Me.btok.Name = "btok"
        Me.btok.Size = New System.Drawing.Size(80, 80)
        Me.btok.TabIndex = 10
        Me.btok.Text = "OK"
        Me.btok.UseVisualStyleBackColor = False
        '
        'IconButton1
        '
        Me.IconButton1.BackColor = System.Drawing.Color.Red
        Me.IconButton1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.IconButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IconButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(254, Byte))
        Me.IconButton1.IconChar = FontAwesome.Sharp.IconChar.None
        Me.IconButton1.IconColor = System.Drawing.Color.White
        Me.IconButton1.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.IconButton1.IconSize = 60
        Me.IconButton1.Location = New System.Drawing.Point(456, 312)
        Me.IconButton1.Name = "IconButton1"
        Me.IconButton1.Size = New System.Drawing.Size(70, 70)
        Me.IconButton1.TabIndex = 12
        Me.IconButton1.UseVisualStyleBackColor = False
        '
        'btBorrar
        '
        Me.btBorrar.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btBorrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btBorrar.ForeColor = System.Drawing.Color.White
        Me.btBorrar.IconChar = FontAwesome.Sharp.IconChar.ArrowCircleLeft
        Me.btBorrar.IconColor = System.Drawing.Color.White
        Me.btBorrar.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.btBorrar.Location = New System.Drawing.Point(502, 370)
        Me.btBorrar.Name = "btBorrar"
        Me.btBorrar.Size = New System.Drawing.Size(80, 80)
        Me.btBorrar.TabIndex = 14
        Me.btBorrar.UseVisualStyleBackColor = False
        '
        'Titulo
        '
        Me.Titulo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Titulo.Font = New System.Drawing.Font("Calibri", 45.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(254, Byte))
        Me.Titulo.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Titulo.Location = New System.Drawing.Point(2, 543)
        Me.Titulo.Name = "Titulo"
        Me.Titulo.Size = New System.Drawing.Size(741, 114)
        Me.Titulo.TabIndex = 15
        Me.Titulo.Text = "Número de celular"
        Me.Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel1.Controls.Add(Me.txtNumero)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(2, 32)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(741, 131)
        Me.FlowLayoutPanel1.TabIndex = 16
        '
        'txtNumero
        '
        Me.txtNumero.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNumero.Font = New System.Drawing.Font("Calibri", 70.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(254, Byte))
        Me.txtNumero.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtNumero.Location = New System.Drawing.Point(3, 0)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Size = New System.Drawing.Size(736, 120)
        Me.txtNumero.TabIndex = 0
        Me.txtNumero.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btVolver
        '
        Me.btVolver.BackColor = System.Drawing.Color.Black
        Me.btVolver.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btVolver.IconChar = FontAwesome.Sharp.IconChar.ArrowLeft
        Me.btVolver.IconColor = System.Drawing.Color.WhiteSmoke
        Me.btVolver.IconFont = FontAwesome.Sharp.IconFont.Auto
        Me.btVolver.IconSize = 24
        Me.btVolver.Location = New System.Drawing.Point(2, 3)
        Me.btVolver.Name = "btVolver"
        Me.btVolver.Size = New System.Drawing.Size(28, 28)
        Me.btVolver.TabIndex = 17
        Me.btVolver.UseVisualStyleBackColor = False
        '
        'formNumero
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkBlue
        Me.ClientSize = New System.Drawing.Size(743, 660)
        Me.Controls.Add(Me.btVolver)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.Titulo)
        Me.Controls.Add(Me.btBorrar)
        Me.Controls.Add(Me.btok)
        Me.Controls.Add(Me.bt0)
        Me.Controls.Add(Me.bt9)
        Me.Controls.Add(Me.bt8)
        Me.Controls.Add(Me.bt7)
        Me.Controls.Add(Me.bt6)
        Me.Controls.Add(Me.bt5)
        Me.Controls.Add(Me.bt4)
        Me.Controls.Add(Me.bt3)
        Me.Controls.Add(Me.bt2)
        Me.Controls.Add(Me.bt1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "formNumero"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "formNumero"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents bt1 As Button
    Friend WithEvents bt2 As Button
    Friend WithEvents bt3 As Button
    Friend WithEvents bt4 As Button
    Friend WithEvents bt5 As Button
    Friend WithEvents bt6 As Button
    Friend WithEvents bt7 As Button
    Friend WithEvents bt8 As Button
    Friend WithEvents bt9 As Button
    Friend WithEvents bt0 As Button
    Friend WithEvents btok As Button
    Friend WithEvents IconButton1 As FontAwesome.Sharp.IconButton
    Friend WithEvents btBorrar As FontAwesome.Sharp.IconButton
    Friend WithEvents Titulo As Label
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents txtNumero As Label
    Friend WithEvents btVolver As FontAwesome.Sharp.IconButton
End Class
