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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BandiereToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuizToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuidaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(14, 285)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(303, 58)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Africa"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(14, 362)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Label3"
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(13, 418)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(180, 32)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Nuova bandiera"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.Control
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.Navy
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 20
        Me.ListBox1.Items.AddRange(New Object() {"Algeria, ", "Angola, ", "Benin, ", "Botswana, ", "Burkina Faso, ", "Burundi, ", "Camerun, ", "Capo Verde, ", "Ciad, ", "Comore, ", "Congo, ", "Congo Democratica,", "Costa D'Avorio ", "Egitto, ", "Eritrea, ", "Etiopia, ", "Gabon, ", "Gambia, ", "Ghana, ", "Gibuti, ", "Guinea, ", "Guinea Bissau", "Guinea Equatoriale, ", "Kenya, ", "Lesotho, ", "Liberia,", "Libia, ", "Madagascar, ", "Malawi, ", "Mali, ", "Marocco, ", "Mauritania,", "Maurizio, ", "Mozambico, ", "Namibia, ", "Niger, ", "Nigeria,", "Rep.CentroAfricana ", "Ruanda,", "Senegal,", "Seycelles, ", "Sierra Leone, ", "Somalia, ", "Sudafrica, ", "Sudan,", "Tanzania, ", "Togo ", "Tunisia", "Uganda, ", "Zambia, ", "Zimbabwe,"})
        Me.ListBox1.Location = New System.Drawing.Point(265, 104)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(160, 344)
        Me.ListBox1.TabIndex = 4
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.Location = New System.Drawing.Point(18, 58)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 140)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Algeria.bmp")
        Me.ImageList1.Images.SetKeyName(1, "Angola.bmp")
        Me.ImageList1.Images.SetKeyName(2, "Benin.bmp")
        Me.ImageList1.Images.SetKeyName(3, "Botswana.bmp")
        Me.ImageList1.Images.SetKeyName(4, "Burkina Faso.bmp")
        Me.ImageList1.Images.SetKeyName(5, "Burundi.bmp")
        Me.ImageList1.Images.SetKeyName(6, "Camerun.bmp")
        Me.ImageList1.Images.SetKeyName(7, "Capo Verde.bmp")
        Me.ImageList1.Images.SetKeyName(8, "Ciad.bmp")
        Me.ImageList1.Images.SetKeyName(9, "Comore.bmp")
        Me.ImageList1.Images.SetKeyName(10, "Congo.bmp")
        Me.ImageList1.Images.SetKeyName(11, "Congo Rep.Democ.bmp")
        Me.ImageList1.Images.SetKeyName(12, "Costa d'Avorio.bmp")
        Me.ImageList1.Images.SetKeyName(13, "Egitto.bmp")
        Me.ImageList1.Images.SetKeyName(14, "Eritrea.bmp")
        Me.ImageList1.Images.SetKeyName(15, "Etiopia.bmp")
        Me.ImageList1.Images.SetKeyName(16, "Gabon.bmp")
        Me.ImageList1.Images.SetKeyName(17, "Gambia.bmp")
        Me.ImageList1.Images.SetKeyName(18, "Ghana.bmp")
        Me.ImageList1.Images.SetKeyName(19, "Gibuti.bmp")
        Me.ImageList1.Images.SetKeyName(20, "Guinea.bmp")
        Me.ImageList1.Images.SetKeyName(21, "Guinea Bissau.bmp")
        Me.ImageList1.Images.SetKeyName(22, "Guinea Equatoriale.bmp")
        Me.ImageList1.Images.SetKeyName(23, "Kenya.bmp")
        Me.ImageList1.Images.SetKeyName(24, "Lesotho.bmp")
        Me.ImageList1.Images.SetKeyName(25, "Liberia.bmp")
        Me.ImageList1.Images.SetKeyName(26, "Libya.bmp")
        Me.ImageList1.Images.SetKeyName(27, "Madagascar.bmp")
        Me.ImageList1.Images.SetKeyName(28, "Malawi.bmp")
        Me.ImageList1.Images.SetKeyName(29, "Mali.bmp")
        Me.ImageList1.Images.SetKeyName(30, "Marocco.bmp")
        Me.ImageList1.Images.SetKeyName(31, "Mauritania.bmp")
        Me.ImageList1.Images.SetKeyName(32, "Mauritius.bmp")
        Me.ImageList1.Images.SetKeyName(33, "Mozambique.bmp")
        Me.ImageList1.Images.SetKeyName(34, "Namibia.bmp")
        Me.ImageList1.Images.SetKeyName(35, "Niger.bmp")
        Me.ImageList1.Images.SetKeyName(36, "Nigeria.bmp")
        Me.ImageList1.Images.SetKeyName(37, "Rep. Centro Africana.bmp")
        Me.ImageList1.Images.SetKeyName(38, "Ruanda.bmp")
        Me.ImageList1.Images.SetKeyName(39, "Senegal.bmp")
        Me.ImageList1.Images.SetKeyName(40, "Seychelles.bmp")
        Me.ImageList1.Images.SetKeyName(41, "Sierra Leone.bmp")
        Me.ImageList1.Images.SetKeyName(42, "Somalia.bmp")
        Me.ImageList1.Images.SetKeyName(43, "Sudafrica.bmp")
        Me.ImageList1.Images.SetKeyName(44, "Sudan.bmp")
        Me.ImageList1.Images.SetKeyName(45, "Tanzania.bmp")
        Me.ImageList1.Images.SetKeyName(46, "Togo.bmp")
        Me.ImageList1.Images.SetKeyName(47, "Tunisia.bmp")
        Me.ImageList1.Images.SetKeyName(48, "Uganda.bmp")
        Me.ImageList1.Images.SetKeyName(49, "Zambia.bmp")
        Me.ImageList1.Images.SetKeyName(50, "Zimbabwe.bmp")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BandiereToolStripMenuItem, Me.QuizToolStripMenuItem, Me.GuidaToolStripMenuItem, Me.EsciToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 549)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1073, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'BandiereToolStripMenuItem
        '
        Me.BandiereToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BandiereToolStripMenuItem.Image = CType(resources.GetObject("BandiereToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BandiereToolStripMenuItem.Name = "BandiereToolStripMenuItem"
        Me.BandiereToolStripMenuItem.Size = New System.Drawing.Size(86, 20)
        Me.BandiereToolStripMenuItem.Text = "Bandiere"
        '
        'QuizToolStripMenuItem
        '
        Me.QuizToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuizToolStripMenuItem.Name = "QuizToolStripMenuItem"
        Me.QuizToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.QuizToolStripMenuItem.Text = "Quiz"
        '
        'GuidaToolStripMenuItem
        '
        Me.GuidaToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GuidaToolStripMenuItem.Name = "GuidaToolStripMenuItem"
        Me.GuidaToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.GuidaToolStripMenuItem.Text = "Guida"
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.EsciToolStripMenuItem.Text = "Esci"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1073, 573)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximumSize = New System.Drawing.Size(1100, 607)
        Me.Name = "Form1"
        Me.Text = "Africa"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BandiereToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuizToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuidaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
