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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.btnDiasVida = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblDias = New System.Windows.Forms.Label
        Me.lblDV = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.lblDiaHoje = New System.Windows.Forms.Label
        Me.lblDH = New System.Windows.Forms.Label
        Me.lblDia = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblidade = New System.Windows.Forms.Label
        Me.lblMes = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblAno = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.lblDiaSemana = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblmaior = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblMesAno = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Modern No. 20", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(368, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Gestor de Datas"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(403, 89)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(165, 20)
        Me.DateTimePicker1.TabIndex = 1
        '
        'btnDiasVida
        '
        Me.btnDiasVida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDiasVida.Location = New System.Drawing.Point(623, 74)
        Me.btnDiasVida.Name = "btnDiasVida"
        Me.btnDiasVida.Size = New System.Drawing.Size(99, 45)
        Me.btnDiasVida.TabIndex = 2
        Me.btnDiasVida.Text = "Efetuar Calculos"
        Me.btnDiasVida.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Cyan
        Me.Label2.Location = New System.Drawing.Point(203, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(183, 24)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Data de Nascimento:"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.lblMesAno)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.lblmaior)
        Me.Panel1.Controls.Add(Me.lblDiaSemana)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.lblAno)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lblMes)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.lblidade)
        Me.Panel1.Controls.Add(Me.lblDia)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.lblDiaHoje)
        Me.Panel1.Controls.Add(Me.lblDH)
        Me.Panel1.Controls.Add(Me.lblDias)
        Me.Panel1.Controls.Add(Me.lblDV)
        Me.Panel1.Location = New System.Drawing.Point(134, 151)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(493, 358)
        Me.Panel1.TabIndex = 6
        '
        'lblDias
        '
        Me.lblDias.AutoSize = True
        Me.lblDias.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDias.ForeColor = System.Drawing.Color.Yellow
        Me.lblDias.Location = New System.Drawing.Point(189, 22)
        Me.lblDias.Name = "lblDias"
        Me.lblDias.Size = New System.Drawing.Size(25, 24)
        Me.lblDias.TabIndex = 6
        Me.lblDias.Text = "..."
        '
        'lblDV
        '
        Me.lblDV.AutoSize = True
        Me.lblDV.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDV.ForeColor = System.Drawing.Color.Yellow
        Me.lblDV.Location = New System.Drawing.Point(24, 22)
        Me.lblDV.Name = "lblDV"
        Me.lblDV.Size = New System.Drawing.Size(125, 24)
        Me.lblDV.TabIndex = 5
        Me.lblDV.Text = "Dias de Vida:"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(811, 469)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(69, 67)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Sair"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblDiaHoje
        '
        Me.lblDiaHoje.AutoSize = True
        Me.lblDiaHoje.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiaHoje.ForeColor = System.Drawing.Color.Yellow
        Me.lblDiaHoje.Location = New System.Drawing.Point(189, 97)
        Me.lblDiaHoje.Name = "lblDiaHoje"
        Me.lblDiaHoje.Size = New System.Drawing.Size(25, 24)
        Me.lblDiaHoje.TabIndex = 8
        Me.lblDiaHoje.Text = "..."
        '
        'lblDH
        '
        Me.lblDH.AutoSize = True
        Me.lblDH.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDH.ForeColor = System.Drawing.Color.Yellow
        Me.lblDH.Location = New System.Drawing.Point(24, 97)
        Me.lblDH.Name = "lblDH"
        Me.lblDH.Size = New System.Drawing.Size(149, 24)
        Me.lblDH.TabIndex = 7
        Me.lblDH.Text = "Data/hora atual:"
        '
        'lblDia
        '
        Me.lblDia.AutoSize = True
        Me.lblDia.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDia.ForeColor = System.Drawing.Color.Yellow
        Me.lblDia.Location = New System.Drawing.Point(189, 132)
        Me.lblDia.Name = "lblDia"
        Me.lblDia.Size = New System.Drawing.Size(25, 24)
        Me.lblDia.TabIndex = 10
        Me.lblDia.Text = "..."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(24, 132)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 24)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Dia atual:"
        '
        'lblidade
        '
        Me.lblidade.AutoSize = True
        Me.lblidade.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblidade.ForeColor = System.Drawing.Color.Yellow
        Me.lblidade.Location = New System.Drawing.Point(189, 60)
        Me.lblidade.Name = "lblidade"
        Me.lblidade.Size = New System.Drawing.Size(25, 24)
        Me.lblidade.TabIndex = 11
        Me.lblidade.Text = "..."
        '
        'lblMes
        '
        Me.lblMes.AutoSize = True
        Me.lblMes.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMes.ForeColor = System.Drawing.Color.Yellow
        Me.lblMes.Location = New System.Drawing.Point(189, 166)
        Me.lblMes.Name = "lblMes"
        Me.lblMes.Size = New System.Drawing.Size(25, 24)
        Me.lblMes.TabIndex = 13
        Me.lblMes.Text = "..."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(24, 166)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 24)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Mês atual:"
        '
        'lblAno
        '
        Me.lblAno.AutoSize = True
        Me.lblAno.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAno.ForeColor = System.Drawing.Color.Yellow
        Me.lblAno.Location = New System.Drawing.Point(189, 201)
        Me.lblAno.Name = "lblAno"
        Me.lblAno.Size = New System.Drawing.Size(25, 24)
        Me.lblAno.TabIndex = 15
        Me.lblAno.Text = "..."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(24, 201)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 24)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Ano atual:"
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(653, 207)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 8
        '
        'lblDiaSemana
        '
        Me.lblDiaSemana.AutoSize = True
        Me.lblDiaSemana.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiaSemana.ForeColor = System.Drawing.Color.Yellow
        Me.lblDiaSemana.Location = New System.Drawing.Point(189, 235)
        Me.lblDiaSemana.Name = "lblDiaSemana"
        Me.lblDiaSemana.Size = New System.Drawing.Size(25, 24)
        Me.lblDiaSemana.TabIndex = 17
        Me.lblDiaSemana.Text = "..."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.Location = New System.Drawing.Point(24, 235)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 24)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Dia da Semana:"
        '
        'lblmaior
        '
        Me.lblmaior.AutoSize = True
        Me.lblmaior.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmaior.ForeColor = System.Drawing.Color.Yellow
        Me.lblmaior.Location = New System.Drawing.Point(24, 316)
        Me.lblmaior.Name = "lblmaior"
        Me.lblmaior.Size = New System.Drawing.Size(25, 24)
        Me.lblmaior.TabIndex = 18
        Me.lblmaior.Text = "..."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(24, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 24)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Idade:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Yellow
        Me.Label8.Location = New System.Drawing.Point(24, 276)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(109, 24)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Mês do ano:"
        '
        'lblMesAno
        '
        Me.lblMesAno.AutoSize = True
        Me.lblMesAno.Font = New System.Drawing.Font("Modern No. 20", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMesAno.ForeColor = System.Drawing.Color.Yellow
        Me.lblMesAno.Location = New System.Drawing.Point(189, 276)
        Me.lblMesAno.Name = "lblMesAno"
        Me.lblMesAno.Size = New System.Drawing.Size(25, 24)
        Me.lblMesAno.TabIndex = 21
        Me.lblMesAno.Text = "..."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(28, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(135, 123)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(940, 607)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnDiasVida)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Trabalhar com datas no VB 2010"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnDiasVida As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblDias As System.Windows.Forms.Label
    Friend WithEvents lblDV As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblDiaHoje As System.Windows.Forms.Label
    Friend WithEvents lblDH As System.Windows.Forms.Label
    Friend WithEvents lblDia As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblidade As System.Windows.Forms.Label
    Friend WithEvents lblAno As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblMes As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents lblDiaSemana As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblmaior As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblMesAno As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
