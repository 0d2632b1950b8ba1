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
        Me.txtCep = New System.Windows.Forms.TextBox()
        Me.txtEstado = New System.Windows.Forms.TextBox()
        Me.txtCidade = New System.Windows.Forms.TextBox()
        Me.txtRua = New System.Windows.Forms.TextBox()
        Me.lblZip = New System.Windows.Forms.Label()
        Me.lblState = New System.Windows.Forms.Label()
        Me.lblCity = New System.Windows.Forms.Label()
        Me.lblStreet = New System.Windows.Forms.Label()
        Me.btnMapaCoordenadas = New System.Windows.Forms.Button()
        Me.txtLongitude = New System.Windows.Forms.TextBox()
        Me.txtLatitude = New System.Windows.Forms.TextBox()
        Me.webb1 = New System.Windows.Forms.WebBrowser()
        Me.lblLongitude = New System.Windows.Forms.Label()
        Me.lblLatitude = New System.Windows.Forms.Label()
        Me.splitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.btnMapaEndereco = New System.Windows.Forms.Button()
        CType(Me.splitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitContainer1.Panel1.SuspendLayout()
        Me.splitContainer1.Panel2.SuspendLayout()
        Me.splitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCep
        '
        Me.txtCep.Location = New System.Drawing.Point(122, 144)
        Me.txtCep.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtCep.MaxLength = 8
        Me.txtCep.Name = "txtCep"
        Me.txtCep.Size = New System.Drawing.Size(128, 29)
        Me.txtCep.TabIndex = 7
        '
        'txtEstado
        '
        Me.txtEstado.Location = New System.Drawing.Point(120, 102)
        Me.txtEstado.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtEstado.MaxLength = 2
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(56, 29)
        Me.txtEstado.TabIndex = 6
        '
        'txtCidade
        '
        Me.txtCidade.Location = New System.Drawing.Point(122, 60)
        Me.txtCidade.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtCidade.MaxLength = 50
        Me.txtCidade.Name = "txtCidade"
        Me.txtCidade.Size = New System.Drawing.Size(350, 29)
        Me.txtCidade.TabIndex = 5
        '
        'txtRua
        '
        Me.txtRua.Location = New System.Drawing.Point(122, 18)
        Me.txtRua.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtRua.MaxLength = 100
        Me.txtRua.Name = "txtRua"
        Me.txtRua.Size = New System.Drawing.Size(350, 29)
        Me.txtRua.TabIndex = 4
        '
        'lblZip
        '
        Me.lblZip.AutoSize = True
        Me.lblZip.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZip.ForeColor = System.Drawing.Color.Yellow
        Me.lblZip.Location = New System.Drawing.Point(44, 149)
        Me.lblZip.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZip.Name = "lblZip"
        Me.lblZip.Size = New System.Drawing.Size(39, 21)
        Me.lblZip.TabIndex = 3
        Me.lblZip.Text = "Cep"
        '
        'lblState
        '
        Me.lblState.AutoSize = True
        Me.lblState.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblState.ForeColor = System.Drawing.Color.Yellow
        Me.lblState.Location = New System.Drawing.Point(44, 107)
        Me.lblState.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(61, 21)
        Me.lblState.TabIndex = 2
        Me.lblState.Text = "Estado"
        '
        'lblCity
        '
        Me.lblCity.AutoSize = True
        Me.lblCity.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCity.ForeColor = System.Drawing.Color.Yellow
        Me.lblCity.Location = New System.Drawing.Point(44, 65)
        Me.lblCity.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(63, 21)
        Me.lblCity.TabIndex = 1
        Me.lblCity.Text = "Cidade"
        '
        'lblStreet
        '
        Me.lblStreet.AutoSize = True
        Me.lblStreet.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStreet.ForeColor = System.Drawing.Color.Yellow
        Me.lblStreet.Location = New System.Drawing.Point(44, 23)
        Me.lblStreet.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblStreet.Name = "lblStreet"
        Me.lblStreet.Size = New System.Drawing.Size(39, 21)
        Me.lblStreet.TabIndex = 0
        Me.lblStreet.Text = "Rua"
        '
        'btnMapaCoordenadas
        '
        Me.btnMapaCoordenadas.Location = New System.Drawing.Point(796, 141)
        Me.btnMapaCoordenadas.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnMapaCoordenadas.Name = "btnMapaCoordenadas"
        Me.btnMapaCoordenadas.Size = New System.Drawing.Size(182, 37)
        Me.btnMapaCoordenadas.TabIndex = 13
        Me.btnMapaCoordenadas.Text = " Mapa / Coordenadas"
        Me.btnMapaCoordenadas.UseVisualStyleBackColor = True
        '
        'txtLongitude
        '
        Me.txtLongitude.Location = New System.Drawing.Point(626, 60)
        Me.txtLongitude.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtLongitude.MaxLength = 50
        Me.txtLongitude.Name = "txtLongitude"
        Me.txtLongitude.Size = New System.Drawing.Size(350, 29)
        Me.txtLongitude.TabIndex = 12
        Me.txtLongitude.Text = "-46.6544"
        '
        'txtLatitude
        '
        Me.txtLatitude.Location = New System.Drawing.Point(626, 18)
        Me.txtLatitude.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtLatitude.MaxLength = 100
        Me.txtLatitude.Name = "txtLatitude"
        Me.txtLatitude.Size = New System.Drawing.Size(350, 29)
        Me.txtLatitude.TabIndex = 11
        Me.txtLatitude.Text = "-23.5629"
        '
        'webb1
        '
        Me.webb1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.webb1.Location = New System.Drawing.Point(0, 0)
        Me.webb1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.webb1.MinimumSize = New System.Drawing.Size(30, 32)
        Me.webb1.Name = "webb1"
        Me.webb1.Size = New System.Drawing.Size(1012, 570)
        Me.webb1.TabIndex = 1
        '
        'lblLongitude
        '
        Me.lblLongitude.AutoSize = True
        Me.lblLongitude.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongitude.ForeColor = System.Drawing.Color.Yellow
        Me.lblLongitude.Location = New System.Drawing.Point(523, 65)
        Me.lblLongitude.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLongitude.Name = "lblLongitude"
        Me.lblLongitude.Size = New System.Drawing.Size(96, 21)
        Me.lblLongitude.TabIndex = 10
        Me.lblLongitude.Text = "Longitude :"
        '
        'lblLatitude
        '
        Me.lblLatitude.AutoSize = True
        Me.lblLatitude.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLatitude.ForeColor = System.Drawing.Color.Yellow
        Me.lblLatitude.Location = New System.Drawing.Point(525, 23)
        Me.lblLatitude.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLatitude.Name = "lblLatitude"
        Me.lblLatitude.Size = New System.Drawing.Size(81, 21)
        Me.lblLatitude.TabIndex = 9
        Me.lblLatitude.Text = "Latitude :"
        '
        'splitContainer1
        '
        Me.splitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.splitContainer1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.splitContainer1.Name = "splitContainer1"
        Me.splitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splitContainer1.Panel1
        '
        Me.splitContainer1.Panel1.BackColor = System.Drawing.Color.SaddleBrown
        Me.splitContainer1.Panel1.Controls.Add(Me.btnMapaCoordenadas)
        Me.splitContainer1.Panel1.Controls.Add(Me.txtLongitude)
        Me.splitContainer1.Panel1.Controls.Add(Me.txtLatitude)
        Me.splitContainer1.Panel1.Controls.Add(Me.lblLongitude)
        Me.splitContainer1.Panel1.Controls.Add(Me.lblLatitude)
        Me.splitContainer1.Panel1.Controls.Add(Me.btnMapaEndereco)
        Me.splitContainer1.Panel1.Controls.Add(Me.txtCep)
        Me.splitContainer1.Panel1.Controls.Add(Me.txtEstado)
        Me.splitContainer1.Panel1.Controls.Add(Me.txtCidade)
        Me.splitContainer1.Panel1.Controls.Add(Me.txtRua)
        Me.splitContainer1.Panel1.Controls.Add(Me.lblZip)
        Me.splitContainer1.Panel1.Controls.Add(Me.lblState)
        Me.splitContainer1.Panel1.Controls.Add(Me.lblCity)
        Me.splitContainer1.Panel1.Controls.Add(Me.lblStreet)
        '
        'splitContainer1.Panel2
        '
        Me.splitContainer1.Panel2.AutoScroll = True
        Me.splitContainer1.Panel2.Controls.Add(Me.webb1)
        Me.splitContainer1.Size = New System.Drawing.Size(1012, 770)
        Me.splitContainer1.SplitterDistance = 194
        Me.splitContainer1.SplitterWidth = 6
        Me.splitContainer1.TabIndex = 1
        '
        'btnMapaEndereco
        '
        Me.btnMapaEndereco.Location = New System.Drawing.Point(304, 141)
        Me.btnMapaEndereco.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnMapaEndereco.Name = "btnMapaEndereco"
        Me.btnMapaEndereco.Size = New System.Drawing.Size(170, 37)
        Me.btnMapaEndereco.TabIndex = 8
        Me.btnMapaEndereco.Text = "Mapa / Endereço"
        Me.btnMapaEndereco.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 770)
        Me.Controls.Add(Me.splitContainer1)
        Me.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Google Maps no VB .NET"
        Me.splitContainer1.Panel1.ResumeLayout(False)
        Me.splitContainer1.Panel1.PerformLayout()
        Me.splitContainer1.Panel2.ResumeLayout(False)
        CType(Me.splitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents txtCep As System.Windows.Forms.TextBox
    Private WithEvents txtEstado As System.Windows.Forms.TextBox
    Private WithEvents txtCidade As System.Windows.Forms.TextBox
    Private WithEvents txtRua As System.Windows.Forms.TextBox
    Private WithEvents lblZip As System.Windows.Forms.Label
    Private WithEvents lblState As System.Windows.Forms.Label
    Private WithEvents lblCity As System.Windows.Forms.Label
    Private WithEvents lblStreet As System.Windows.Forms.Label
    Private WithEvents btnMapaCoordenadas As System.Windows.Forms.Button
    Private WithEvents txtLongitude As System.Windows.Forms.TextBox
    Private WithEvents txtLatitude As System.Windows.Forms.TextBox
    Private WithEvents webb1 As System.Windows.Forms.WebBrowser
    Private WithEvents lblLongitude As System.Windows.Forms.Label
    Private WithEvents lblLatitude As System.Windows.Forms.Label
    Private WithEvents splitContainer1 As System.Windows.Forms.SplitContainer
    Private WithEvents btnMapaEndereco As System.Windows.Forms.Button
End Class
