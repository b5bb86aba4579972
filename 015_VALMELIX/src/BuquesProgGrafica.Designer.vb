Partial Class BuquesProgGrafica
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ' The berth map: one button per berth position, over the port's picture (PictureBox1). The picture
    ' itself was not shipped, so the box shows a plain water colour under the buttons.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.SUR_PUNTA_1 = New System.Windows.Forms.Button
        Me.ESTE_1 = New System.Windows.Forms.Button
        Me.SUR_RINCON_1 = New System.Windows.Forms.Button
        Me.NORTE_PUNTA_1 = New System.Windows.Forms.Button
        Me.NORTE_1 = New System.Windows.Forms.Button
        Me.SUR_1 = New System.Windows.Forms.Button
        Me.SUR_2 = New System.Windows.Forms.Button
        Me.SUR_PUNTA_2 = New System.Windows.Forms.Button
        Me.NORTE_CENTRO_2 = New System.Windows.Forms.Button
        Me.NORTE_RINCON_2 = New System.Windows.Forms.Button
        Me.ESTE_2 = New System.Windows.Forms.Button
        Me.NORTE_2 = New System.Windows.Forms.Button
        Me.SUR_CENTRO_2 = New System.Windows.Forms.Button
        Me.SUR_RINCON_2 = New System.Windows.Forms.Button
        Me.SUR_PUNTA_4 = New System.Windows.Forms.Button
        Me.SUR_CENTRO_4 = New System.Windows.Forms.Button
        Me.SUR_RINCON_4 = New System.Windows.Forms.Button
        Me.NORTE_PUNTA_2 = New System.Windows.Forms.Button
        Me.SUR_7 = New System.Windows.Forms.Button
        Me.SUR_PUNTA_7 = New System.Windows.Forms.Button
        Me.SUR_RINCON_7 = New System.Windows.Forms.Button
        Me.NORTE_6 = New System.Windows.Forms.Button
        Me.NORTE_PUNTA_6 = New System.Windows.Forms.Button
        Me.NORTE_CENTRO_6 = New System.Windows.Forms.Button
        Me.NORTE_RINCON_6 = New System.Windows.Forms.Button
        Me.NORTE_RINCON_1 = New System.Windows.Forms.Button
        Me.TNG_3 = New System.Windows.Forms.Button
        Me.TNG_2 = New System.Windows.Forms.Button
        Me.TNG_1 = New System.Windows.Forms.Button
        Me.SUR_6 = New System.Windows.Forms.Button
        Me.ESTE_PUNTA_6 = New System.Windows.Forms.Button
        Me.ESTE_6 = New System.Windows.Forms.Button
        Me.NORTE_RINCON_5 = New System.Windows.Forms.Button
        Me.NORTE_PUNTA_5 = New System.Windows.Forms.Button
        Me.NORTE_5 = New System.Windows.Forms.Button
        Me.SUR_5 = New System.Windows.Forms.Button
        Me.SUR_PUNTA_5 = New System.Windows.Forms.Button
        Me.SUR_RINCON_5 = New System.Windows.Forms.Button
        Me.NORTE_4 = New System.Windows.Forms.Button
        Me.NORTE_PUNTA_4 = New System.Windows.Forms.Button
        Me.NORTE_RINCON_4 = New System.Windows.Forms.Button
        Me.NORTE_CENTRO_4 = New System.Windows.Forms.Button
        Me.ESTE_PUNTA_4 = New System.Windows.Forms.Button
        Me.ESTE_4 = New System.Windows.Forms.Button
        Me.SUR_4 = New System.Windows.Forms.Button
        Me.CEMENTOS = New System.Windows.Forms.Button
        Me.CONT_1 = New System.Windows.Forms.Button
        Me.OESTE_PUNTA_8 = New System.Windows.Forms.Button
        Me.OESTE_CENTRO_8 = New System.Windows.Forms.Button
        Me.ALUMINIOS = New System.Windows.Forms.Button
        Me.ESTE_8 = New System.Windows.Forms.Button
        Me.OESTE_8 = New System.Windows.Forms.Button
        Me.ESTE_PUNTA_7 = New System.Windows.Forms.Button
        Me.ESTE_RINCON_7 = New System.Windows.Forms.Button
        Me.CONT_2 = New System.Windows.Forms.Button
        Me.CONT_3 = New System.Windows.Forms.Button
        Me.TNG_6 = New System.Windows.Forms.Button
        Me.TNG_5 = New System.Windows.Forms.Button
        Me.TNG_4 = New System.Windows.Forms.Button
        Me.TNG_12 = New System.Windows.Forms.Button
        Me.TNG_11 = New System.Windows.Forms.Button
        Me.TNG_10 = New System.Windows.Forms.Button
        Me.TNG_9 = New System.Windows.Forms.Button
        Me.TNG_8 = New System.Windows.Forms.Button
        Me.TNG_7 = New System.Windows.Forms.Button
        Me.PEMEX_PONIENTE_3 = New System.Windows.Forms.Button
        Me.PEMEX_PONIENTE_2 = New System.Windows.Forms.Button
        Me.PEMEX_PONIENTE_1 = New System.Windows.Forms.Button
        Me.TURISCO = New System.Windows.Forms.Button
        Me.ESTE_7 = New System.Windows.Forms.Button
        Me.MALECON2B = New System.Windows.Forms.Button
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PictureBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(850, 490)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        ubicarMuelle(Me.SUR_PUNTA_1, "SUR_PUNTA_1", 230, 56, 0)
        ubicarMuelle(Me.ESTE_1, "ESTE_1", 450, 43, 1)
        ubicarMuelle(Me.SUR_RINCON_1, "SUR_RINCON_1", 10, 56, 2)
        ubicarMuelle(Me.NORTE_PUNTA_1, "NORTE_PUNTA_1", 230, 30, 3)
        ubicarMuelle(Me.NORTE_1, "NORTE_1", 340, 30, 4)
        ubicarMuelle(Me.SUR_1, "SUR_1", 340, 56, 5)
        ubicarMuelle(Me.SUR_2, "SUR_2", 340, 126, 6)
        ubicarMuelle(Me.SUR_PUNTA_2, "SUR_PUNTA_2", 230, 126, 7)
        ubicarMuelle(Me.NORTE_CENTRO_2, "NORTE_CENTRO_2", 120, 100, 8)
        ubicarMuelle(Me.NORTE_RINCON_2, "NORTE_RINCON_2", 10, 100, 9)
        ubicarMuelle(Me.ESTE_2, "ESTE_2", 450, 113, 10)
        ubicarMuelle(Me.NORTE_2, "NORTE_2", 340, 100, 11)
        ubicarMuelle(Me.SUR_CENTRO_2, "SUR_CENTRO_2", 120, 126, 12)
        ubicarMuelle(Me.SUR_RINCON_2, "SUR_RINCON_2", 10, 126, 13)
        ubicarMuelle(Me.SUR_PUNTA_4, "SUR_PUNTA_4", 230, 196, 14)
        ubicarMuelle(Me.SUR_CENTRO_4, "SUR_CENTRO_4", 120, 196, 15)
        ubicarMuelle(Me.SUR_RINCON_4, "SUR_RINCON_4", 10, 196, 16)
        ubicarMuelle(Me.NORTE_PUNTA_2, "NORTE_PUNTA_2", 230, 100, 17)
        ubicarMuelle(Me.SUR_7, "SUR_7", 340, 406, 18)
        ubicarMuelle(Me.SUR_PUNTA_7, "SUR_PUNTA_7", 230, 406, 19)
        ubicarMuelle(Me.SUR_RINCON_7, "SUR_RINCON_7", 10, 406, 20)
        ubicarMuelle(Me.NORTE_6, "NORTE_6", 340, 310, 21)
        ubicarMuelle(Me.NORTE_PUNTA_6, "NORTE_PUNTA_6", 230, 310, 22)
        ubicarMuelle(Me.NORTE_CENTRO_6, "NORTE_CENTRO_6", 120, 310, 23)
        ubicarMuelle(Me.NORTE_RINCON_6, "NORTE_RINCON_6", 10, 310, 24)
        ubicarMuelle(Me.NORTE_RINCON_1, "NORTE_RINCON_1", 10, 30, 25)
        ubicarMuelle(Me.TNG_3, "TNG_3", 620, 56, 26)
        ubicarMuelle(Me.TNG_2, "TNG_2", 730, 30, 27)
        ubicarMuelle(Me.TNG_1, "TNG_1", 620, 30, 28)
        ubicarMuelle(Me.SUR_6, "SUR_6", 340, 336, 29)
        ubicarMuelle(Me.ESTE_PUNTA_6, "ESTE_PUNTA_6", 450, 310, 30)
        ubicarMuelle(Me.ESTE_6, "ESTE_6", 450, 336, 31)
        ubicarMuelle(Me.NORTE_RINCON_5, "NORTE_RINCON_5", 10, 240, 32)
        ubicarMuelle(Me.NORTE_PUNTA_5, "NORTE_PUNTA_5", 230, 240, 33)
        ubicarMuelle(Me.NORTE_5, "NORTE_5", 340, 240, 34)
        ubicarMuelle(Me.SUR_5, "SUR_5", 340, 266, 35)
        ubicarMuelle(Me.SUR_PUNTA_5, "SUR_PUNTA_5", 230, 266, 36)
        ubicarMuelle(Me.SUR_RINCON_5, "SUR_RINCON_5", 10, 266, 37)
        ubicarMuelle(Me.NORTE_4, "NORTE_4", 340, 170, 38)
        ubicarMuelle(Me.NORTE_PUNTA_4, "NORTE_PUNTA_4", 230, 170, 39)
        ubicarMuelle(Me.NORTE_RINCON_4, "NORTE_RINCON_4", 10, 170, 40)
        ubicarMuelle(Me.NORTE_CENTRO_4, "NORTE_CENTRO_4", 120, 170, 41)
        ubicarMuelle(Me.ESTE_PUNTA_4, "ESTE_PUNTA_4", 450, 170, 42)
        ubicarMuelle(Me.ESTE_4, "ESTE_4", 450, 196, 43)
        ubicarMuelle(Me.SUR_4, "SUR_4", 340, 196, 44)
        ubicarMuelle(Me.CEMENTOS, "CEMENTOS", 620, 310, 45)
        ubicarMuelle(Me.CONT_1, "CONT_1", 730, 210, 46)
        ubicarMuelle(Me.OESTE_PUNTA_8, "OESTE_PUNTA_8", 230, 450, 47)
        ubicarMuelle(Me.OESTE_CENTRO_8, "OESTE_CENTRO_8", 120, 450, 48)
        ubicarMuelle(Me.ALUMINIOS, "ALUMINIOS", 730, 310, 49)
        ubicarMuelle(Me.ESTE_8, "ESTE_8", 340, 450, 50)
        ubicarMuelle(Me.OESTE_8, "OESTE_8", 10, 450, 51)
        ubicarMuelle(Me.ESTE_PUNTA_7, "ESTE_PUNTA_7", 450, 380, 52)
        ubicarMuelle(Me.ESTE_RINCON_7, "ESTE_RINCON_7", 560, 393, 53)
        ubicarMuelle(Me.CONT_2, "CONT_2", 730, 236, 54)
        ubicarMuelle(Me.CONT_3, "CONT_3", 730, 262, 55)
        ubicarMuelle(Me.TNG_6, "TNG_6", 730, 82, 56)
        ubicarMuelle(Me.TNG_5, "TNG_5", 620, 82, 57)
        ubicarMuelle(Me.TNG_4, "TNG_4", 730, 56, 58)
        ubicarMuelle(Me.TNG_12, "TNG_12", 730, 160, 59)
        ubicarMuelle(Me.TNG_11, "TNG_11", 620, 160, 60)
        ubicarMuelle(Me.TNG_10, "TNG_10", 730, 134, 61)
        ubicarMuelle(Me.TNG_9, "TNG_9", 620, 134, 62)
        ubicarMuelle(Me.TNG_8, "TNG_8", 730, 108, 63)
        ubicarMuelle(Me.TNG_7, "TNG_7", 620, 108, 64)
        ubicarMuelle(Me.PEMEX_PONIENTE_3, "PEMEX_PONIENTE_3", 620, 262, 65)
        ubicarMuelle(Me.PEMEX_PONIENTE_2, "PEMEX_PONIENTE_2", 620, 236, 66)
        ubicarMuelle(Me.PEMEX_PONIENTE_1, "PEMEX_PONIENTE_1", 620, 210, 67)
        ubicarMuelle(Me.TURISCO, "TURISCO", 620, 450, 68)
        ubicarMuelle(Me.ESTE_7, "ESTE_7", 450, 406, 69)
        ubicarMuelle(Me.MALECON2B, "MALECON2B", 730, 450, 70)
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'BuquesProgGrafica
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(850, 490)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "BuquesProgGrafica"
        Me.Text = "Ocupación de Muelles"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PictureBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    ''' <summary>Places one berth button on the map, named and labelled as its position.</summary>
    Private Sub ubicarMuelle(ByVal pBoton As System.Windows.Forms.Button, ByVal pNombre As String, ByVal x As Integer, ByVal y As Integer, ByVal pTabIndex As Integer)
        pBoton.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        pBoton.Location = New System.Drawing.Point(x, y)
        pBoton.Name = pNombre
        pBoton.Size = New System.Drawing.Size(105, 22)
        pBoton.TabIndex = pTabIndex + 1
        pBoton.Text = pNombre.Replace("_", " ")
        pBoton.UseVisualStyleBackColor = False
        Me.PictureBox1.Controls.Add(pBoton)
    End Sub

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents SUR_PUNTA_1 As System.Windows.Forms.Button
    Friend WithEvents ESTE_1 As System.Windows.Forms.Button
    Friend WithEvents SUR_RINCON_1 As System.Windows.Forms.Button
    Friend WithEvents NORTE_PUNTA_1 As System.Windows.Forms.Button
    Friend WithEvents NORTE_1 As System.Windows.Forms.Button
    Friend WithEvents SUR_1 As System.Windows.Forms.Button
    Friend WithEvents SUR_2 As System.Windows.Forms.Button
    Friend WithEvents SUR_PUNTA_2 As System.Windows.Forms.Button
    Friend WithEvents NORTE_CENTRO_2 As System.Windows.Forms.Button
    Friend WithEvents NORTE_RINCON_2 As System.Windows.Forms.Button
    Friend WithEvents ESTE_2 As System.Windows.Forms.Button
    Friend WithEvents NORTE_2 As System.Windows.Forms.Button
    Friend WithEvents SUR_CENTRO_2 As System.Windows.Forms.Button
    Friend WithEvents SUR_RINCON_2 As System.Windows.Forms.Button
    Friend WithEvents SUR_PUNTA_4 As System.Windows.Forms.Button
    Friend WithEvents SUR_CENTRO_4 As System.Windows.Forms.Button
    Friend WithEvents SUR_RINCON_4 As System.Windows.Forms.Button
    Friend WithEvents NORTE_PUNTA_2 As System.Windows.Forms.Button
    Friend WithEvents SUR_7 As System.Windows.Forms.Button
    Friend WithEvents SUR_PUNTA_7 As System.Windows.Forms.Button
    Friend WithEvents SUR_RINCON_7 As System.Windows.Forms.Button
    Friend WithEvents NORTE_6 As System.Windows.Forms.Button
    Friend WithEvents NORTE_PUNTA_6 As System.Windows.Forms.Button
    Friend WithEvents NORTE_CENTRO_6 As System.Windows.Forms.Button
    Friend WithEvents NORTE_RINCON_6 As System.Windows.Forms.Button
    Friend WithEvents NORTE_RINCON_1 As System.Windows.Forms.Button
    Friend WithEvents TNG_3 As System.Windows.Forms.Button
    Friend WithEvents TNG_2 As System.Windows.Forms.Button
    Friend WithEvents TNG_1 As System.Windows.Forms.Button
    Friend WithEvents SUR_6 As System.Windows.Forms.Button
    Friend WithEvents ESTE_PUNTA_6 As System.Windows.Forms.Button
    Friend WithEvents ESTE_6 As System.Windows.Forms.Button
    Friend WithEvents NORTE_RINCON_5 As System.Windows.Forms.Button
    Friend WithEvents NORTE_PUNTA_5 As System.Windows.Forms.Button
    Friend WithEvents NORTE_5 As System.Windows.Forms.Button
    Friend WithEvents SUR_5 As System.Windows.Forms.Button
    Friend WithEvents SUR_PUNTA_5 As System.Windows.Forms.Button
    Friend WithEvents SUR_RINCON_5 As System.Windows.Forms.Button
    Friend WithEvents NORTE_4 As System.Windows.Forms.Button
    Friend WithEvents NORTE_PUNTA_4 As System.Windows.Forms.Button
    Friend WithEvents NORTE_RINCON_4 As System.Windows.Forms.Button
    Friend WithEvents NORTE_CENTRO_4 As System.Windows.Forms.Button
    Friend WithEvents ESTE_PUNTA_4 As System.Windows.Forms.Button
    Friend WithEvents ESTE_4 As System.Windows.Forms.Button
    Friend WithEvents SUR_4 As System.Windows.Forms.Button
    Friend WithEvents CEMENTOS As System.Windows.Forms.Button
    Friend WithEvents CONT_1 As System.Windows.Forms.Button
    Friend WithEvents OESTE_PUNTA_8 As System.Windows.Forms.Button
    Friend WithEvents OESTE_CENTRO_8 As System.Windows.Forms.Button
    Friend WithEvents ALUMINIOS As System.Windows.Forms.Button
    Friend WithEvents ESTE_8 As System.Windows.Forms.Button
    Friend WithEvents OESTE_8 As System.Windows.Forms.Button
    Friend WithEvents ESTE_PUNTA_7 As System.Windows.Forms.Button
    Friend WithEvents ESTE_RINCON_7 As System.Windows.Forms.Button
    Friend WithEvents CONT_2 As System.Windows.Forms.Button
    Friend WithEvents CONT_3 As System.Windows.Forms.Button
    Friend WithEvents TNG_6 As System.Windows.Forms.Button
    Friend WithEvents TNG_5 As System.Windows.Forms.Button
    Friend WithEvents TNG_4 As System.Windows.Forms.Button
    Friend WithEvents TNG_12 As System.Windows.Forms.Button
    Friend WithEvents TNG_11 As System.Windows.Forms.Button
    Friend WithEvents TNG_10 As System.Windows.Forms.Button
    Friend WithEvents TNG_9 As System.Windows.Forms.Button
    Friend WithEvents TNG_8 As System.Windows.Forms.Button
    Friend WithEvents TNG_7 As System.Windows.Forms.Button
    Friend WithEvents PEMEX_PONIENTE_3 As System.Windows.Forms.Button
    Friend WithEvents PEMEX_PONIENTE_2 As System.Windows.Forms.Button
    Friend WithEvents PEMEX_PONIENTE_1 As System.Windows.Forms.Button
    Friend WithEvents TURISCO As System.Windows.Forms.Button
    Friend WithEvents ESTE_7 As System.Windows.Forms.Button
    Friend WithEvents MALECON2B As System.Windows.Forms.Button
End Class
