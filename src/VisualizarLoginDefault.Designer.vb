<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VisualizarLoginDefault
    Inherits GalmelioMais.Gizmox.UserControlBase

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Winforms Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Winforms Designer
    'It can be modified using the Winforms Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PnlFooter = New Gizmox.WebGUI.Forms.Panel()
        Me.lbl_copyright = New Gizmox.WebGUI.Forms.Label()
        Me.Label3 = New Gizmox.WebGUI.Forms.Label()
        Me.Label4 = New Gizmox.WebGUI.Forms.Label()
        Me.Label5 = New Gizmox.WebGUI.Forms.Label()
        Me.pb_logoGalmelio = New Gizmox.WebGUI.Forms.PictureBox()
        Me.LinkLabel1 = New Gizmox.WebGUI.Forms.LinkLabel()
        Me.PnlFooter.SuspendLayout()
        CType(Me.pb_logoGalmelio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlFooter
        '
        Me.PnlFooter.BackColor = System.Drawing.Color.Transparent
        Me.PnlFooter.Controls.Add(Me.lbl_copyright)
        Me.PnlFooter.Dock = Gizmox.WebGUI.Forms.DockStyle.Bottom
        Me.PnlFooter.ForeColor = System.Drawing.Color.DarkOrange
        Me.PnlFooter.Location = New System.Drawing.Point(0, 170)
        Me.PnlFooter.Name = "PnlFooter"
        Me.PnlFooter.Size = New System.Drawing.Size(690, 30)
        Me.PnlFooter.TabIndex = 3
        '
        'lbl_copyright
        '
        Me.lbl_copyright.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_copyright.ForeColor = System.Drawing.Color.Gainsboro
        Me.lbl_copyright.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_copyright.Location = New System.Drawing.Point(0, 10)
        Me.lbl_copyright.Name = "lbl_copyright"
        Me.lbl_copyright.Padding = New Gizmox.WebGUI.Forms.Padding(20, 0, 0, 0)
        Me.lbl_copyright.Size = New System.Drawing.Size(690, 25)
        Me.lbl_copyright.TabIndex = 0
        Me.lbl_copyright.Text = "Empresa Exemplo - Sistemas de Informação© 2015 - Todos os direitos reservados"
        Me.lbl_copyright.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(19, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Apoio ao Cliente"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(19, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "+ 000 000 000 000"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(19, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "geral@empresa.example"
        '
        'pb_logoGalmelio
        '
        Me.pb_logoGalmelio.BackColor = System.Drawing.Color.Transparent
        Me.pb_logoGalmelio.Cursor = Gizmox.WebGUI.Forms.Cursors.Hand
        Me.pb_logoGalmelio.Location = New System.Drawing.Point(19, 97)
        Me.pb_logoGalmelio.Name = "pb_logoGalmelio"
        Me.pb_logoGalmelio.Size = New System.Drawing.Size(141, 40)
        Me.pb_logoGalmelio.TabIndex = 3
        Me.pb_logoGalmelio.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.ForeColor = System.Drawing.Color.White
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(19, 143)
        Me.LinkLabel1.Name = "LinkLabel6"
        Me.LinkLabel1.Size = New System.Drawing.Size(56, 13)
        Me.LinkLabel1.TabIndex = 4
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.empresa.example"
        Me.LinkLabel1.Url = "http://www.empresa.example"
        '
        'VisualizarLoginDefault
        '
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.pb_logoGalmelio)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PnlFooter)
        Me.Size = New System.Drawing.Size(690, 200)
        Me.PnlFooter.ResumeLayout(False)
        CType(Me.pb_logoGalmelio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PnlFooter As Gizmox.WebGUI.Forms.Panel
    Friend WithEvents lbl_copyright As Gizmox.WebGUI.Forms.Label
    Friend WithEvents Label3 As Gizmox.WebGUI.Forms.Label
    Friend WithEvents Label4 As Gizmox.WebGUI.Forms.Label
    Friend WithEvents Label5 As Gizmox.WebGUI.Forms.Label
    Friend WithEvents pb_logoGalmelio As Gizmox.WebGUI.Forms.PictureBox
    Friend WithEvents LinkLabel1 As Gizmox.WebGUI.Forms.LinkLabel
End Class
