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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Txthoras = New System.Windows.Forms.TextBox()
        Me.Txtmin = New System.Windows.Forms.TextBox()
        Me.Txtseg = New System.Windows.Forms.TextBox()
        Me.txtsegtotales = New System.Windows.Forms.TextBox()
        Me.Txthseg = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtmins = New System.Windows.Forms.TextBox()
        Me.Txtss = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnts = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(163, 33)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "HORAS"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(658, 33)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "SEGUNDOS"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(398, 33)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "MINUTOS"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 292)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 19)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "TOTAL SEGUNDOS"
        '
        'Txthoras
        '
        Me.Txthoras.Location = New System.Drawing.Point(130, 81)
        Me.Txthoras.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Txthoras.Name = "Txthoras"
        Me.Txthoras.Size = New System.Drawing.Size(164, 26)
        Me.Txthoras.TabIndex = 4
        '
        'Txtmin
        '
        Me.Txtmin.Location = New System.Drawing.Point(376, 81)
        Me.Txtmin.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Txtmin.Name = "Txtmin"
        Me.Txtmin.Size = New System.Drawing.Size(164, 26)
        Me.Txtmin.TabIndex = 5
        '
        'Txtseg
        '
        Me.Txtseg.Location = New System.Drawing.Point(624, 81)
        Me.Txtseg.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Txtseg.Name = "Txtseg"
        Me.Txtseg.Size = New System.Drawing.Size(164, 26)
        Me.Txtseg.TabIndex = 6
        '
        'txtsegtotales
        '
        Me.txtsegtotales.Location = New System.Drawing.Point(222, 289)
        Me.txtsegtotales.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtsegtotales.Name = "txtsegtotales"
        Me.txtsegtotales.Size = New System.Drawing.Size(164, 26)
        Me.txtsegtotales.TabIndex = 7
        '
        'Txthseg
        '
        Me.Txthseg.Location = New System.Drawing.Point(130, 170)
        Me.Txthseg.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Txthseg.Name = "Txthseg"
        Me.Txthseg.Size = New System.Drawing.Size(164, 26)
        Me.Txthseg.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 173)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 19)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "SEG"
        '
        'txtmins
        '
        Me.txtmins.Location = New System.Drawing.Point(376, 173)
        Me.txtmins.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtmins.Name = "txtmins"
        Me.txtmins.Size = New System.Drawing.Size(164, 26)
        Me.txtmins.TabIndex = 10
        '
        'Txtss
        '
        Me.Txtss.Location = New System.Drawing.Point(624, 173)
        Me.Txtss.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Txtss.Name = "Txtss"
        Me.Txtss.Size = New System.Drawing.Size(164, 26)
        Me.Txtss.TabIndex = 11
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Button1.Location = New System.Drawing.Point(624, 284)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(164, 27)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "llevar cuenta"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnts
        '
        Me.btnts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnts.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnts.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnts.Location = New System.Drawing.Point(222, 334)
        Me.btnts.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnts.Name = "btnts"
        Me.btnts.Size = New System.Drawing.Size(167, 36)
        Me.btnts.TabIndex = 13
        Me.btnts.Text = "total segundos"
        Me.btnts.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ClientSize = New System.Drawing.Size(857, 466)
        Me.Controls.Add(Me.btnts)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Txtss)
        Me.Controls.Add(Me.txtmins)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Txthseg)
        Me.Controls.Add(Me.txtsegtotales)
        Me.Controls.Add(Me.Txtseg)
        Me.Controls.Add(Me.Txtmin)
        Me.Controls.Add(Me.Txthoras)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Imprint MT Shadow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Form1"
        Me.Text = "Calculador de segundos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txthoras As System.Windows.Forms.TextBox
    Friend WithEvents Txtmin As System.Windows.Forms.TextBox
    Friend WithEvents Txtseg As System.Windows.Forms.TextBox
    Friend WithEvents txtsegtotales As System.Windows.Forms.TextBox
    Friend WithEvents Txthseg As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtmins As System.Windows.Forms.TextBox
    Friend WithEvents Txtss As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnts As System.Windows.Forms.Button

End Class
