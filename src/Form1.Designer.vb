<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.WarunekLicencjiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OryginałToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZłToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KopiaNaDyskuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZłToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PostbankNVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HolandiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumerBankuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumerKontaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(121, 302)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(94, 41)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Start"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Location = New System.Drawing.Point(314, 302)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(94, 41)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Stop"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(190, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(148, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Warunki Licencji"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(121, 148)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(325, 28)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "Zgadzam się na wszystkia warunki ."
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(121, 227)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(357, 28)
        Me.CheckBox2.TabIndex = 4
        Me.CheckBox2.Text = "Nie zgadzam sie na wszystkie warunki ."
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WarunekLicencjiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(558, 24)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'WarunekLicencjiToolStripMenuItem
        '
        Me.WarunekLicencjiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OryginałToolStripMenuItem, Me.KopiaNaDyskuToolStripMenuItem, Me.ToolStripSeparator1, Me.PostbankNVToolStripMenuItem, Me.NumerBankuToolStripMenuItem, Me.NumerKontaToolStripMenuItem})
        Me.WarunekLicencjiToolStripMenuItem.Name = "WarunekLicencjiToolStripMenuItem"
        Me.WarunekLicencjiToolStripMenuItem.Size = New System.Drawing.Size(109, 20)
        Me.WarunekLicencjiToolStripMenuItem.Text = "Warunek Licencji"
        '
        'OryginałToolStripMenuItem
        '
        Me.OryginałToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZłToolStripMenuItem})
        Me.OryginałToolStripMenuItem.Name = "OryginałToolStripMenuItem"
        Me.OryginałToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.OryginałToolStripMenuItem.Text = "Oryginał"
        '
        'ZłToolStripMenuItem
        '
        Me.ZłToolStripMenuItem.Name = "ZłToolStripMenuItem"
        Me.ZłToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.ZłToolStripMenuItem.Text = " 0,00  zł"
        '
        'KopiaNaDyskuToolStripMenuItem
        '
        Me.KopiaNaDyskuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZłToolStripMenuItem1})
        Me.KopiaNaDyskuToolStripMenuItem.Name = "KopiaNaDyskuToolStripMenuItem"
        Me.KopiaNaDyskuToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.KopiaNaDyskuToolStripMenuItem.Text = "Kopia na dysku"
        '
        'ZłToolStripMenuItem1
        '
        Me.ZłToolStripMenuItem1.Name = "ZłToolStripMenuItem1"
        Me.ZłToolStripMenuItem1.Size = New System.Drawing.Size(106, 22)
        Me.ZłToolStripMenuItem1.Text = "0,04 zł"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(177, 6)
        '
        'PostbankNVToolStripMenuItem
        '
        Me.PostbankNVToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HolandiaToolStripMenuItem})
        Me.PostbankNVToolStripMenuItem.Name = "PostbankNVToolStripMenuItem"
        Me.PostbankNVToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PostbankNVToolStripMenuItem.Text = "Postbank N.V."
        '
        'HolandiaToolStripMenuItem
        '
        Me.HolandiaToolStripMenuItem.Name = "HolandiaToolStripMenuItem"
        Me.HolandiaToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.HolandiaToolStripMenuItem.Text = "Holandia"
        '
        'NumerBankuToolStripMenuItem
        '
        Me.NumerBankuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2})
        Me.NumerBankuToolStripMenuItem.Name = "NumerBankuToolStripMenuItem"
        Me.NumerBankuToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.NumerBankuToolStripMenuItem.Text = "Numer Banku"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem2.Text = "123456789"
        '
        'NumerKontaToolStripMenuItem
        '
        Me.NumerKontaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3})
        Me.NumerKontaToolStripMenuItem.Name = "NumerKontaToolStripMenuItem"
        Me.NumerKontaToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.NumerKontaToolStripMenuItem.Text = "Numer Konta"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem3.Text = "1234567"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(558, 395)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Warunek"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents WarunekLicencjiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OryginałToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ZłToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KopiaNaDyskuToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ZłToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents PostbankNVToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HolandiaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NumerBankuToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents NumerKontaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
End Class
