<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Login_Page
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Login_Page))
        Me.PanelIsi = New System.Windows.Forms.Panel()
        Me.TBBATAL = New System.Windows.Forms.Button()
        Me.TBLOGIN = New System.Windows.Forms.Button()
        Me.btnCek = New System.Windows.Forms.Button()
        Me.TSERVER = New System.Windows.Forms.TextBox()
        Me.TPASS = New System.Windows.Forms.TextBox()
        Me.TUSER = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PanelIsi.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelIsi
        '
        Me.PanelIsi.BackgroundImage = CType(resources.GetObject("PanelIsi.BackgroundImage"), System.Drawing.Image)
        Me.PanelIsi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelIsi.Controls.Add(Me.TBBATAL)
        Me.PanelIsi.Controls.Add(Me.TBLOGIN)
        Me.PanelIsi.Controls.Add(Me.btnCek)
        Me.PanelIsi.Controls.Add(Me.TSERVER)
        Me.PanelIsi.Controls.Add(Me.TPASS)
        Me.PanelIsi.Controls.Add(Me.TUSER)
        Me.PanelIsi.Controls.Add(Me.Label1)
        Me.PanelIsi.Controls.Add(Me.Label2)
        Me.PanelIsi.Controls.Add(Me.Label5)
        Me.PanelIsi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelIsi.Location = New System.Drawing.Point(0, 0)
        Me.PanelIsi.Name = "PanelIsi"
        Me.PanelIsi.Size = New System.Drawing.Size(956, 623)
        Me.PanelIsi.TabIndex = 3
        '
        'TBBATAL
        '
        Me.TBBATAL.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TBBATAL.Image = CType(resources.GetObject("TBBATAL.Image"), System.Drawing.Image)
        Me.TBBATAL.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TBBATAL.Location = New System.Drawing.Point(768, 578)
        Me.TBBATAL.Name = "TBBATAL"
        Me.TBBATAL.Size = New System.Drawing.Size(87, 31)
        Me.TBBATAL.TabIndex = 60
        Me.TBBATAL.Text = "Batal"
        Me.TBBATAL.UseVisualStyleBackColor = True
        '
        'TBLOGIN
        '
        Me.TBLOGIN.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TBLOGIN.Image = CType(resources.GetObject("TBLOGIN.Image"), System.Drawing.Image)
        Me.TBLOGIN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TBLOGIN.Location = New System.Drawing.Point(857, 578)
        Me.TBLOGIN.Name = "TBLOGIN"
        Me.TBLOGIN.Size = New System.Drawing.Size(87, 31)
        Me.TBLOGIN.TabIndex = 59
        Me.TBLOGIN.Text = "Login"
        Me.TBLOGIN.UseVisualStyleBackColor = True
        '
        'btnCek
        '
        Me.btnCek.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnCek.Image = CType(resources.GetObject("btnCek.Image"), System.Drawing.Image)
        Me.btnCek.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCek.Location = New System.Drawing.Point(861, 443)
        Me.btnCek.Name = "btnCek"
        Me.btnCek.Size = New System.Drawing.Size(84, 31)
        Me.btnCek.TabIndex = 58
        Me.btnCek.Text = "Cek"
        Me.btnCek.UseVisualStyleBackColor = True
        '
        'TSERVER
        '
        Me.TSERVER.Font = New System.Drawing.Font("Impact", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TSERVER.Location = New System.Drawing.Point(594, 443)
        Me.TSERVER.Name = "TSERVER"
        Me.TSERVER.Size = New System.Drawing.Size(261, 31)
        Me.TSERVER.TabIndex = 55
        '
        'TPASS
        '
        Me.TPASS.Enabled = False
        Me.TPASS.Font = New System.Drawing.Font("Impact", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPASS.Location = New System.Drawing.Point(594, 543)
        Me.TPASS.Name = "TPASS"
        Me.TPASS.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TPASS.Size = New System.Drawing.Size(350, 31)
        Me.TPASS.TabIndex = 57
        '
        'TUSER
        '
        Me.TUSER.Enabled = False
        Me.TUSER.Font = New System.Drawing.Font("Impact", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TUSER.Location = New System.Drawing.Point(594, 493)
        Me.TUSER.Name = "TUSER"
        Me.TUSER.Size = New System.Drawing.Size(350, 31)
        Me.TUSER.TabIndex = 56
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(596, 525)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 15)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Password"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(596, 425)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 15)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "IP Server"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(596, 476)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 15)
        Me.Label5.TabIndex = 54
        Me.Label5.Text = "Username"
        '
        'Login_Page
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(956, 623)
        Me.Controls.Add(Me.PanelIsi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(956, 623)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(956, 623)
        Me.Name = "Login_Page"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login SIMPUS"
        Me.PanelIsi.ResumeLayout(False)
        Me.PanelIsi.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelIsi As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TSERVER As System.Windows.Forms.TextBox
    Friend WithEvents TPASS As System.Windows.Forms.TextBox
    Friend WithEvents TUSER As System.Windows.Forms.TextBox
    Friend WithEvents btnCek As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TBBATAL As System.Windows.Forms.Button
    Friend WithEvents TBLOGIN As System.Windows.Forms.Button
End Class
