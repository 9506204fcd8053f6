<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.TxtDisplay = New System.Windows.Forms.TextBox()
        Me.Btn1 = New System.Windows.Forms.Button()
        Me.Btn2 = New System.Windows.Forms.Button()
        Me.Btn3 = New System.Windows.Forms.Button()
        Me.Btn4 = New System.Windows.Forms.Button()
        Me.Btn5 = New System.Windows.Forms.Button()
        Me.Btn6 = New System.Windows.Forms.Button()
        Me.Btn7 = New System.Windows.Forms.Button()
        Me.Btn8 = New System.Windows.Forms.Button()
        Me.Btn9 = New System.Windows.Forms.Button()
        Me.BtnDel = New System.Windows.Forms.Button()
        Me.Btn0 = New System.Windows.Forms.Button()
        Me.Btnpunto = New System.Windows.Forms.Button()
        Me.Btnmas = New System.Windows.Forms.Button()
        Me.Btnmen = New System.Windows.Forms.Button()
        Me.Btnmul = New System.Windows.Forms.Button()
        Me.Btndiv = New System.Windows.Forms.Button()
        Me.BtnC = New System.Windows.Forms.Button()
        Me.BtnRESUL = New System.Windows.Forms.Button()
        Me.BtnX = New System.Windows.Forms.Button()
        Me.BtnPorce = New System.Windows.Forms.Button()
        Me.BtnRaiz = New System.Windows.Forms.Button()
        Me.btnCe = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TxtDisplay
        '
        Me.TxtDisplay.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtDisplay.Font = New System.Drawing.Font("Perpetua Titling MT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDisplay.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtDisplay.Location = New System.Drawing.Point(18, 25)
        Me.TxtDisplay.Multiline = True
        Me.TxtDisplay.Name = "TxtDisplay"
        Me.TxtDisplay.Size = New System.Drawing.Size(235, 42)
        Me.TxtDisplay.TabIndex = 0
        Me.TxtDisplay.Text = "0"
        '
        'Btn1
        '
        Me.Btn1.BackColor = System.Drawing.Color.SlateGray
        Me.Btn1.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Btn1.Location = New System.Drawing.Point(18, 215)
        Me.Btn1.Name = "Btn1"
        Me.Btn1.Size = New System.Drawing.Size(34, 23)
        Me.Btn1.TabIndex = 1
        Me.Btn1.Text = "1"
        Me.Btn1.UseVisualStyleBackColor = False
        '
        'Btn2
        '
        Me.Btn2.BackColor = System.Drawing.Color.SlateGray
        Me.Btn2.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Btn2.Location = New System.Drawing.Point(68, 215)
        Me.Btn2.Name = "Btn2"
        Me.Btn2.Size = New System.Drawing.Size(34, 23)
        Me.Btn2.TabIndex = 2
        Me.Btn2.Text = "2"
        Me.Btn2.UseVisualStyleBackColor = False
        '
        'Btn3
        '
        Me.Btn3.BackColor = System.Drawing.Color.SlateGray
        Me.Btn3.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Btn3.Location = New System.Drawing.Point(121, 215)
        Me.Btn3.Name = "Btn3"
        Me.Btn3.Size = New System.Drawing.Size(34, 23)
        Me.Btn3.TabIndex = 3
        Me.Btn3.Text = "3"
        Me.Btn3.UseVisualStyleBackColor = False
        '
        'Btn4
        '
        Me.Btn4.BackColor = System.Drawing.Color.SlateGray
        Me.Btn4.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Btn4.Location = New System.Drawing.Point(18, 173)
        Me.Btn4.Name = "Btn4"
        Me.Btn4.Size = New System.Drawing.Size(34, 23)
        Me.Btn4.TabIndex = 4
        Me.Btn4.Text = "4"
        Me.Btn4.UseVisualStyleBackColor = False
        '
        'Btn5
        '
        Me.Btn5.BackColor = System.Drawing.Color.SlateGray
        Me.Btn5.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Btn5.Location = New System.Drawing.Point(68, 173)
        Me.Btn5.Name = "Btn5"
        Me.Btn5.Size = New System.Drawing.Size(34, 23)
        Me.Btn5.TabIndex = 5
        Me.Btn5.Text = "5"
        Me.Btn5.UseVisualStyleBackColor = False
        '
        'Btn6
        '
        Me.Btn6.BackColor = System.Drawing.Color.SlateGray
        Me.Btn6.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Btn6.Location = New System.Drawing.Point(121, 173)
        Me.Btn6.Name = "Btn6"
        Me.Btn6.Size = New System.Drawing.Size(34, 23)
        Me.Btn6.TabIndex = 6
        Me.Btn6.Text = "6"
        Me.Btn6.UseVisualStyleBackColor = False
        '
        'Btn7
        '
        Me.Btn7.BackColor = System.Drawing.Color.SlateGray
        Me.Btn7.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Btn7.Location = New System.Drawing.Point(18, 135)
        Me.Btn7.Name = "Btn7"
        Me.Btn7.Size = New System.Drawing.Size(34, 23)
        Me.Btn7.TabIndex = 7
        Me.Btn7.Text = "7"
        Me.Btn7.UseVisualStyleBackColor = False
        '
        'Btn8
        '
        Me.Btn8.BackColor = System.Drawing.Color.SlateGray
        Me.Btn8.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Btn8.Location = New System.Drawing.Point(68, 135)
        Me.Btn8.Name = "Btn8"
        Me.Btn8.Size = New System.Drawing.Size(34, 23)
        Me.Btn8.TabIndex = 8
        Me.Btn8.Text = "8"
        Me.Btn8.UseVisualStyleBackColor = False
        '
        'Btn9
        '
        Me.Btn9.BackColor = System.Drawing.Color.SlateGray
        Me.Btn9.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Btn9.Location = New System.Drawing.Point(121, 135)
        Me.Btn9.Name = "Btn9"
        Me.Btn9.Size = New System.Drawing.Size(34, 23)
        Me.Btn9.TabIndex = 9
        Me.Btn9.Text = "9"
        Me.Btn9.UseVisualStyleBackColor = False
        '
        'BtnDel
        '
        Me.BtnDel.BackColor = System.Drawing.Color.SlateGray
        Me.BtnDel.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.BtnDel.Location = New System.Drawing.Point(18, 96)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(67, 23)
        Me.BtnDel.TabIndex = 10
        Me.BtnDel.Text = "Del"
        Me.BtnDel.UseVisualStyleBackColor = False
        '
        'Btn0
        '
        Me.Btn0.BackColor = System.Drawing.Color.SlateGray
        Me.Btn0.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Btn0.Location = New System.Drawing.Point(18, 253)
        Me.Btn0.Name = "Btn0"
        Me.Btn0.Size = New System.Drawing.Size(84, 23)
        Me.Btn0.TabIndex = 11
        Me.Btn0.Text = "0"
        Me.Btn0.UseVisualStyleBackColor = False
        '
        'Btnpunto
        '
        Me.Btnpunto.BackColor = System.Drawing.Color.SlateGray
        Me.Btnpunto.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Btnpunto.Location = New System.Drawing.Point(121, 253)
        Me.Btnpunto.Name = "Btnpunto"
        Me.Btnpunto.Size = New System.Drawing.Size(34, 23)
        Me.Btnpunto.TabIndex = 12
        Me.Btnpunto.Text = ","
        Me.Btnpunto.UseVisualStyleBackColor = False
        '
        'Btnmas
        '
        Me.Btnmas.BackColor = System.Drawing.Color.SlateGray
        Me.Btnmas.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Btnmas.Location = New System.Drawing.Point(170, 253)
        Me.Btnmas.Name = "Btnmas"
        Me.Btnmas.Size = New System.Drawing.Size(28, 23)
        Me.Btnmas.TabIndex = 13
        Me.Btnmas.Text = "+"
        Me.Btnmas.UseVisualStyleBackColor = False
        '
        'Btnmen
        '
        Me.Btnmen.BackColor = System.Drawing.Color.SlateGray
        Me.Btnmen.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Btnmen.Location = New System.Drawing.Point(170, 215)
        Me.Btnmen.Name = "Btnmen"
        Me.Btnmen.Size = New System.Drawing.Size(28, 23)
        Me.Btnmen.TabIndex = 14
        Me.Btnmen.Text = "-"
        Me.Btnmen.UseVisualStyleBackColor = False
        '
        'Btnmul
        '
        Me.Btnmul.BackColor = System.Drawing.Color.SlateGray
        Me.Btnmul.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Btnmul.Location = New System.Drawing.Point(170, 173)
        Me.Btnmul.Name = "Btnmul"
        Me.Btnmul.Size = New System.Drawing.Size(28, 23)
        Me.Btnmul.TabIndex = 15
        Me.Btnmul.Text = "x"
        Me.Btnmul.UseVisualStyleBackColor = False
        '
        'Btndiv
        '
        Me.Btndiv.BackColor = System.Drawing.Color.SlateGray
        Me.Btndiv.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Btndiv.Location = New System.Drawing.Point(170, 135)
        Me.Btndiv.Name = "Btndiv"
        Me.Btndiv.Size = New System.Drawing.Size(28, 23)
        Me.Btndiv.TabIndex = 16
        Me.Btndiv.Text = "/"
        Me.Btndiv.UseVisualStyleBackColor = False
        '
        'BtnC
        '
        Me.BtnC.BackColor = System.Drawing.Color.SlateGray
        Me.BtnC.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.BtnC.Location = New System.Drawing.Point(91, 96)
        Me.BtnC.Name = "BtnC"
        Me.BtnC.Size = New System.Drawing.Size(64, 23)
        Me.BtnC.TabIndex = 17
        Me.BtnC.Text = "C"
        Me.BtnC.UseVisualStyleBackColor = False
        '
        'BtnRESUL
        '
        Me.BtnRESUL.BackColor = System.Drawing.Color.SlateGray
        Me.BtnRESUL.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.BtnRESUL.Location = New System.Drawing.Point(225, 202)
        Me.BtnRESUL.Name = "BtnRESUL"
        Me.BtnRESUL.Size = New System.Drawing.Size(34, 76)
        Me.BtnRESUL.TabIndex = 18
        Me.BtnRESUL.Text = "="
        Me.BtnRESUL.UseVisualStyleBackColor = False
        '
        'BtnX
        '
        Me.BtnX.BackColor = System.Drawing.Color.SlateGray
        Me.BtnX.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.BtnX.Location = New System.Drawing.Point(225, 173)
        Me.BtnX.Name = "BtnX"
        Me.BtnX.Size = New System.Drawing.Size(34, 23)
        Me.BtnX.TabIndex = 19
        Me.BtnX.Text = "1/X"
        Me.BtnX.UseVisualStyleBackColor = False
        '
        'BtnPorce
        '
        Me.BtnPorce.BackColor = System.Drawing.Color.SlateGray
        Me.BtnPorce.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.BtnPorce.Location = New System.Drawing.Point(225, 135)
        Me.BtnPorce.Name = "BtnPorce"
        Me.BtnPorce.Size = New System.Drawing.Size(34, 23)
        Me.BtnPorce.TabIndex = 20
        Me.BtnPorce.Text = "%"
        Me.BtnPorce.UseVisualStyleBackColor = False
        '
        'BtnRaiz
        '
        Me.BtnRaiz.BackColor = System.Drawing.Color.SlateGray
        Me.BtnRaiz.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.BtnRaiz.Location = New System.Drawing.Point(225, 96)
        Me.BtnRaiz.Name = "BtnRaiz"
        Me.BtnRaiz.Size = New System.Drawing.Size(34, 23)
        Me.BtnRaiz.TabIndex = 21
        Me.BtnRaiz.Text = "√"
        Me.BtnRaiz.UseVisualStyleBackColor = False
        '
        'btnCe
        '
        Me.btnCe.BackColor = System.Drawing.Color.SlateGray
        Me.btnCe.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.btnCe.Location = New System.Drawing.Point(161, 96)
        Me.btnCe.Name = "btnCe"
        Me.btnCe.Size = New System.Drawing.Size(49, 23)
        Me.btnCe.TabIndex = 22
        Me.btnCe.Text = "Ce"
        Me.btnCe.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(302, 310)
        Me.Controls.Add(Me.btnCe)
        Me.Controls.Add(Me.BtnRaiz)
        Me.Controls.Add(Me.BtnPorce)
        Me.Controls.Add(Me.BtnX)
        Me.Controls.Add(Me.BtnRESUL)
        Me.Controls.Add(Me.BtnC)
        Me.Controls.Add(Me.Btndiv)
        Me.Controls.Add(Me.Btnmul)
        Me.Controls.Add(Me.Btnmen)
        Me.Controls.Add(Me.Btnmas)
        Me.Controls.Add(Me.Btnpunto)
        Me.Controls.Add(Me.Btn0)
        Me.Controls.Add(Me.BtnDel)
        Me.Controls.Add(Me.Btn9)
        Me.Controls.Add(Me.Btn8)
        Me.Controls.Add(Me.Btn7)
        Me.Controls.Add(Me.Btn6)
        Me.Controls.Add(Me.Btn5)
        Me.Controls.Add(Me.Btn4)
        Me.Controls.Add(Me.Btn3)
        Me.Controls.Add(Me.Btn2)
        Me.Controls.Add(Me.Btn1)
        Me.Controls.Add(Me.TxtDisplay)
        Me.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Name = "Form1"
        Me.Text = "Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtDisplay As System.Windows.Forms.TextBox
    Friend WithEvents Btn1 As System.Windows.Forms.Button
    Friend WithEvents Btn2 As System.Windows.Forms.Button
    Friend WithEvents Btn3 As System.Windows.Forms.Button
    Friend WithEvents Btn4 As System.Windows.Forms.Button
    Friend WithEvents Btn5 As System.Windows.Forms.Button
    Friend WithEvents Btn6 As System.Windows.Forms.Button
    Friend WithEvents Btn7 As System.Windows.Forms.Button
    Friend WithEvents Btn8 As System.Windows.Forms.Button
    Friend WithEvents Btn9 As System.Windows.Forms.Button
    Friend WithEvents BtnDel As System.Windows.Forms.Button
    Friend WithEvents Btn0 As System.Windows.Forms.Button
    Friend WithEvents Btnpunto As System.Windows.Forms.Button
    Friend WithEvents Btnmas As System.Windows.Forms.Button
    Friend WithEvents Btnmen As System.Windows.Forms.Button
    Friend WithEvents Btnmul As System.Windows.Forms.Button
    Friend WithEvents Btndiv As System.Windows.Forms.Button
    Friend WithEvents BtnC As System.Windows.Forms.Button
    Friend WithEvents BtnRESUL As System.Windows.Forms.Button
    Friend WithEvents BtnX As System.Windows.Forms.Button
    Friend WithEvents BtnPorce As System.Windows.Forms.Button
    Friend WithEvents BtnRaiz As System.Windows.Forms.Button
    Friend WithEvents btnCe As System.Windows.Forms.Button

End Class
