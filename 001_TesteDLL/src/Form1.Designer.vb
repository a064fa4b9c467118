<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnCalibrar = New System.Windows.Forms.Button()
        Me.btnEstaCalibrado = New System.Windows.Forms.Button()
        Me.btnPeso = New System.Windows.Forms.Button()
        Me.btnMedida = New System.Windows.Forms.Button()
        Me.lblCalibrado = New System.Windows.Forms.Label()
        Me.lblPeso = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblEhValido = New System.Windows.Forms.Label()
        Me.lblAltura = New System.Windows.Forms.Label()
        Me.lblLargura = New System.Windows.Forms.Label()
        Me.lblComprimento = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnCalibrar
        '
        Me.btnCalibrar.Location = New System.Drawing.Point(56, 12)
        Me.btnCalibrar.Name = "btnCalibrar"
        Me.btnCalibrar.Size = New System.Drawing.Size(188, 23)
        Me.btnCalibrar.TabIndex = 0
        Me.btnCalibrar.Text = "Calibrar"
        Me.btnCalibrar.UseVisualStyleBackColor = True
        '
        'btnEstaCalibrado
        '
        Me.btnEstaCalibrado.Location = New System.Drawing.Point(56, 40)
        Me.btnEstaCalibrado.Name = "btnEstaCalibrado"
        Me.btnEstaCalibrado.Size = New System.Drawing.Size(188, 23)
        Me.btnEstaCalibrado.TabIndex = 1
        Me.btnEstaCalibrado.Text = "Esta Calibrado?"
        Me.btnEstaCalibrado.UseVisualStyleBackColor = True
        '
        'btnPeso
        '
        Me.btnPeso.Location = New System.Drawing.Point(56, 101)
        Me.btnPeso.Name = "btnPeso"
        Me.btnPeso.Size = New System.Drawing.Size(188, 23)
        Me.btnPeso.TabIndex = 2
        Me.btnPeso.Text = "Peso"
        Me.btnPeso.UseVisualStyleBackColor = True
        '
        'btnMedida
        '
        Me.btnMedida.Location = New System.Drawing.Point(56, 183)
        Me.btnMedida.Name = "btnMedida"
        Me.btnMedida.Size = New System.Drawing.Size(188, 23)
        Me.btnMedida.TabIndex = 3
        Me.btnMedida.Text = "Medidas"
        Me.btnMedida.UseVisualStyleBackColor = True
        '
        'lblCalibrado
        '
        Me.lblCalibrado.AutoSize = True
        Me.lblCalibrado.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalibrado.Location = New System.Drawing.Point(126, 71)
        Me.lblCalibrado.Name = "lblCalibrado"
        Me.lblCalibrado.Size = New System.Drawing.Size(0, 25)
        Me.lblCalibrado.TabIndex = 4
        '
        'lblPeso
        '
        Me.lblPeso.AutoSize = True
        Me.lblPeso.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeso.Location = New System.Drawing.Point(141, 137)
        Me.lblPeso.Name = "lblPeso"
        Me.lblPeso.Size = New System.Drawing.Size(0, 25)
        Me.lblPeso.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(56, 231)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "EhValido"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(56, 274)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Altura"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(56, 326)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Largura"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(56, 380)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Comp"
        '
        'lblEhValido
        '
        Me.lblEhValido.AutoSize = True
        Me.lblEhValido.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEhValido.Location = New System.Drawing.Point(141, 222)
        Me.lblEhValido.Name = "lblEhValido"
        Me.lblEhValido.Size = New System.Drawing.Size(0, 25)
        Me.lblEhValido.TabIndex = 10
        '
        'lblAltura
        '
        Me.lblAltura.AutoSize = True
        Me.lblAltura.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltura.Location = New System.Drawing.Point(141, 265)
        Me.lblAltura.Name = "lblAltura"
        Me.lblAltura.Size = New System.Drawing.Size(0, 25)
        Me.lblAltura.TabIndex = 11
        '
        'lblLargura
        '
        Me.lblLargura.AutoSize = True
        Me.lblLargura.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLargura.Location = New System.Drawing.Point(141, 314)
        Me.lblLargura.Name = "lblLargura"
        Me.lblLargura.Size = New System.Drawing.Size(0, 25)
        Me.lblLargura.TabIndex = 12
        '
        'lblComprimento
        '
        Me.lblComprimento.AutoSize = True
        Me.lblComprimento.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComprimento.Location = New System.Drawing.Point(141, 368)
        Me.lblComprimento.Name = "lblComprimento"
        Me.lblComprimento.Size = New System.Drawing.Size(0, 25)
        Me.lblComprimento.TabIndex = 13
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 412)
        Me.Controls.Add(Me.lblComprimento)
        Me.Controls.Add(Me.lblLargura)
        Me.Controls.Add(Me.lblAltura)
        Me.Controls.Add(Me.lblEhValido)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblPeso)
        Me.Controls.Add(Me.lblCalibrado)
        Me.Controls.Add(Me.btnMedida)
        Me.Controls.Add(Me.btnPeso)
        Me.Controls.Add(Me.btnEstaCalibrado)
        Me.Controls.Add(Me.btnCalibrar)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCalibrar As System.Windows.Forms.Button
    Friend WithEvents btnEstaCalibrado As System.Windows.Forms.Button
    Friend WithEvents btnPeso As System.Windows.Forms.Button
    Friend WithEvents btnMedida As System.Windows.Forms.Button
    Friend WithEvents lblCalibrado As System.Windows.Forms.Label
    Friend WithEvents lblPeso As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblEhValido As System.Windows.Forms.Label
    Friend WithEvents lblAltura As System.Windows.Forms.Label
    Friend WithEvents lblLargura As System.Windows.Forms.Label
    Friend WithEvents lblComprimento As System.Windows.Forms.Label

End Class
