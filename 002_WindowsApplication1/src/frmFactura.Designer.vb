<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFactura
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtP1 = New System.Windows.Forms.TextBox()
        Me.txtP4 = New System.Windows.Forms.TextBox()
        Me.txtP3 = New System.Windows.Forms.TextBox()
        Me.txtP2 = New System.Windows.Forms.TextBox()
        Me.txtP5 = New System.Windows.Forms.TextBox()
        Me.txtV1 = New System.Windows.Forms.TextBox()
        Me.txtV2 = New System.Windows.Forms.TextBox()
        Me.txtV3 = New System.Windows.Forms.TextBox()
        Me.txtV4 = New System.Windows.Forms.TextBox()
        Me.txtV5 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtS = New System.Windows.Forms.TextBox()
        Me.txtDTO = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtRDTO = New System.Windows.Forms.TextBox()
        Me.txtRIVA = New System.Windows.Forms.TextBox()
        Me.txtTOTAL = New System.Windows.Forms.TextBox()
        Me.btns = New System.Windows.Forms.Button()
        Me.lblCAN = New System.Windows.Forms.Label()
        Me.txtcan1 = New System.Windows.Forms.TextBox()
        Me.txtcan2 = New System.Windows.Forms.TextBox()
        Me.txtcan3 = New System.Windows.Forms.TextBox()
        Me.txtcan4 = New System.Windows.Forms.TextBox()
        Me.txtcan5 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtSD = New System.Windows.Forms.TextBox()
        Me.txtIVA = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Britannic Bold", 20.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(357, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "FACTURA"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Modern No. 20", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(27, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 25)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Producto"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Modern No. 20", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(197, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 25)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Precio"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Modern No. 20", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(451, 383)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 25)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "DTO %"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Modern No. 20", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(506, 531)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 25)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "TOTAL"
        '
        'txtP1
        '
        Me.txtP1.Location = New System.Drawing.Point(32, 191)
        Me.txtP1.Name = "txtP1"
        Me.txtP1.Size = New System.Drawing.Size(119, 20)
        Me.txtP1.TabIndex = 15
        '
        'txtP4
        '
        Me.txtP4.Location = New System.Drawing.Point(32, 331)
        Me.txtP4.Name = "txtP4"
        Me.txtP4.Size = New System.Drawing.Size(119, 20)
        Me.txtP4.TabIndex = 16
        '
        'txtP3
        '
        Me.txtP3.Location = New System.Drawing.Point(32, 285)
        Me.txtP3.Name = "txtP3"
        Me.txtP3.Size = New System.Drawing.Size(119, 20)
        Me.txtP3.TabIndex = 17
        '
        'txtP2
        '
        Me.txtP2.Location = New System.Drawing.Point(32, 237)
        Me.txtP2.Name = "txtP2"
        Me.txtP2.Size = New System.Drawing.Size(119, 20)
        Me.txtP2.TabIndex = 18
        '
        'txtP5
        '
        Me.txtP5.Location = New System.Drawing.Point(32, 383)
        Me.txtP5.Name = "txtP5"
        Me.txtP5.Size = New System.Drawing.Size(119, 20)
        Me.txtP5.TabIndex = 19
        '
        'txtV1
        '
        Me.txtV1.Location = New System.Drawing.Point(184, 191)
        Me.txtV1.Name = "txtV1"
        Me.txtV1.Size = New System.Drawing.Size(119, 20)
        Me.txtV1.TabIndex = 20
        '
        'txtV2
        '
        Me.txtV2.Location = New System.Drawing.Point(184, 237)
        Me.txtV2.Name = "txtV2"
        Me.txtV2.Size = New System.Drawing.Size(119, 20)
        Me.txtV2.TabIndex = 21
        '
        'txtV3
        '
        Me.txtV3.Location = New System.Drawing.Point(184, 282)
        Me.txtV3.Name = "txtV3"
        Me.txtV3.Size = New System.Drawing.Size(119, 20)
        Me.txtV3.TabIndex = 22
        '
        'txtV4
        '
        Me.txtV4.Location = New System.Drawing.Point(184, 331)
        Me.txtV4.Name = "txtV4"
        Me.txtV4.Size = New System.Drawing.Size(119, 20)
        Me.txtV4.TabIndex = 23
        '
        'txtV5
        '
        Me.txtV5.Location = New System.Drawing.Point(184, 388)
        Me.txtV5.Name = "txtV5"
        Me.txtV5.Size = New System.Drawing.Size(119, 20)
        Me.txtV5.TabIndex = 24
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Modern No. 20", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(451, 331)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(149, 25)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "SUBTOTAL :"
        '
        'txtS
        '
        Me.txtS.Location = New System.Drawing.Point(628, 331)
        Me.txtS.Name = "txtS"
        Me.txtS.Size = New System.Drawing.Size(164, 20)
        Me.txtS.TabIndex = 26
        '
        'txtDTO
        '
        Me.txtDTO.Location = New System.Drawing.Point(538, 389)
        Me.txtDTO.Name = "txtDTO"
        Me.txtDTO.Size = New System.Drawing.Size(62, 20)
        Me.txtDTO.TabIndex = 28
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Modern No. 20", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(451, 480)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 25)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "IVA %"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Modern No. 20", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(606, 384)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 25)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "-"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Modern No. 20", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(602, 480)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 25)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "-"
        '
        'txtRDTO
        '
        Me.txtRDTO.Location = New System.Drawing.Point(628, 384)
        Me.txtRDTO.Name = "txtRDTO"
        Me.txtRDTO.Size = New System.Drawing.Size(164, 20)
        Me.txtRDTO.TabIndex = 33
        '
        'txtRIVA
        '
        Me.txtRIVA.Location = New System.Drawing.Point(628, 486)
        Me.txtRIVA.Name = "txtRIVA"
        Me.txtRIVA.Size = New System.Drawing.Size(164, 20)
        Me.txtRIVA.TabIndex = 34
        '
        'txtTOTAL
        '
        Me.txtTOTAL.Location = New System.Drawing.Point(628, 531)
        Me.txtTOTAL.Name = "txtTOTAL"
        Me.txtTOTAL.Size = New System.Drawing.Size(164, 20)
        Me.txtTOTAL.TabIndex = 35
        '
        'btns
        '
        Me.btns.Font = New System.Drawing.Font("Stencil", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btns.Location = New System.Drawing.Point(152, 491)
        Me.btns.Name = "btns"
        Me.btns.Size = New System.Drawing.Size(206, 43)
        Me.btns.TabIndex = 36
        Me.btns.Text = "Llevar calculo"
        Me.btns.UseVisualStyleBackColor = True
        '
        'lblCAN
        '
        Me.lblCAN.AutoSize = True
        Me.lblCAN.Font = New System.Drawing.Font("Modern No. 20", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCAN.Location = New System.Drawing.Point(328, 115)
        Me.lblCAN.Name = "lblCAN"
        Me.lblCAN.Size = New System.Drawing.Size(56, 25)
        Me.lblCAN.TabIndex = 37
        Me.lblCAN.Text = "Cant"
        '
        'txtcan1
        '
        Me.txtcan1.Location = New System.Drawing.Point(322, 191)
        Me.txtcan1.Name = "txtcan1"
        Me.txtcan1.Size = New System.Drawing.Size(62, 20)
        Me.txtcan1.TabIndex = 38
        '
        'txtcan2
        '
        Me.txtcan2.Location = New System.Drawing.Point(322, 237)
        Me.txtcan2.Name = "txtcan2"
        Me.txtcan2.Size = New System.Drawing.Size(62, 20)
        Me.txtcan2.TabIndex = 39
        '
        'txtcan3
        '
        Me.txtcan3.Location = New System.Drawing.Point(322, 279)
        Me.txtcan3.Name = "txtcan3"
        Me.txtcan3.Size = New System.Drawing.Size(62, 20)
        Me.txtcan3.TabIndex = 40
        '
        'txtcan4
        '
        Me.txtcan4.Location = New System.Drawing.Point(322, 331)
        Me.txtcan4.Name = "txtcan4"
        Me.txtcan4.Size = New System.Drawing.Size(62, 20)
        Me.txtcan4.TabIndex = 41
        '
        'txtcan5
        '
        Me.txtcan5.Location = New System.Drawing.Point(322, 388)
        Me.txtcan5.Name = "txtcan5"
        Me.txtcan5.Size = New System.Drawing.Size(62, 20)
        Me.txtcan5.TabIndex = 42
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Modern No. 20", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(500, 438)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(92, 25)
        Me.Label10.TabIndex = 43
        Me.Label10.Text = "Sub-Dto"
        '
        'txtSD
        '
        Me.txtSD.Location = New System.Drawing.Point(628, 438)
        Me.txtSD.Name = "txtSD"
        Me.txtSD.Size = New System.Drawing.Size(164, 20)
        Me.txtSD.TabIndex = 44
        '
        'txtIVA
        '
        Me.txtIVA.Location = New System.Drawing.Point(538, 486)
        Me.txtIVA.Name = "txtIVA"
        Me.txtIVA.Size = New System.Drawing.Size(62, 20)
        Me.txtIVA.TabIndex = 30
        '
        'frmFactura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGreen
        Me.ClientSize = New System.Drawing.Size(846, 640)
        Me.Controls.Add(Me.txtSD)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtcan5)
        Me.Controls.Add(Me.txtcan4)
        Me.Controls.Add(Me.txtcan3)
        Me.Controls.Add(Me.txtcan2)
        Me.Controls.Add(Me.txtcan1)
        Me.Controls.Add(Me.lblCAN)
        Me.Controls.Add(Me.btns)
        Me.Controls.Add(Me.txtTOTAL)
        Me.Controls.Add(Me.txtRIVA)
        Me.Controls.Add(Me.txtRDTO)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtIVA)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtDTO)
        Me.Controls.Add(Me.txtS)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtV5)
        Me.Controls.Add(Me.txtV4)
        Me.Controls.Add(Me.txtV3)
        Me.Controls.Add(Me.txtV2)
        Me.Controls.Add(Me.txtV1)
        Me.Controls.Add(Me.txtP5)
        Me.Controls.Add(Me.txtP2)
        Me.Controls.Add(Me.txtP3)
        Me.Controls.Add(Me.txtP4)
        Me.Controls.Add(Me.txtP1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmFactura"
        Me.Text = "facturaciôn"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtP1 As System.Windows.Forms.TextBox
    Friend WithEvents txtP4 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3 As System.Windows.Forms.TextBox
    Friend WithEvents txtP2 As System.Windows.Forms.TextBox
    Friend WithEvents txtP5 As System.Windows.Forms.TextBox
    Friend WithEvents txtV1 As System.Windows.Forms.TextBox
    Friend WithEvents txtV2 As System.Windows.Forms.TextBox
    Friend WithEvents txtV3 As System.Windows.Forms.TextBox
    Friend WithEvents txtV4 As System.Windows.Forms.TextBox
    Friend WithEvents txtV5 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtS As System.Windows.Forms.TextBox
    Friend WithEvents txtDTO As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtRDTO As System.Windows.Forms.TextBox
    Friend WithEvents txtRIVA As System.Windows.Forms.TextBox
    Friend WithEvents txtTOTAL As System.Windows.Forms.TextBox
    Friend WithEvents btns As System.Windows.Forms.Button
    Friend WithEvents lblCAN As System.Windows.Forms.Label
    Friend WithEvents txtcan1 As System.Windows.Forms.TextBox
    Friend WithEvents txtcan2 As System.Windows.Forms.TextBox
    Friend WithEvents txtcan3 As System.Windows.Forms.TextBox
    Friend WithEvents txtcan4 As System.Windows.Forms.TextBox
    Friend WithEvents txtcan5 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtSD As System.Windows.Forms.TextBox
    Friend WithEvents txtIVA As System.Windows.Forms.TextBox
End Class
