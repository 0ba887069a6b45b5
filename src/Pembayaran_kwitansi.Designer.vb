<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pembayaran_kwitansi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pembayaran_kwitansi))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnCetak = New System.Windows.Forms.ToolStripButton()
        Me.ThisPreview = New System.Windows.Forms.WebBrowser()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnCetak})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 581)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(2)
        Me.ToolStrip1.Size = New System.Drawing.Size(354, 35)
        Me.ToolStrip1.TabIndex = 36
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnCetak
        '
        Me.btnCetak.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnCetak.Image = CType(resources.GetObject("btnCetak.Image"), System.Drawing.Image)
        Me.btnCetak.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnCetak.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCetak.Name = "btnCetak"
        Me.btnCetak.Size = New System.Drawing.Size(112, 28)
        Me.btnCetak.Text = "Cetak Kwitansi"
        Me.btnCetak.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCetak.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ThisPreview
        '
        Me.ThisPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThisPreview.Location = New System.Drawing.Point(0, 0)
        Me.ThisPreview.MinimumSize = New System.Drawing.Size(20, 20)
        Me.ThisPreview.Name = "ThisPreview"
        Me.ThisPreview.Size = New System.Drawing.Size(354, 581)
        Me.ThisPreview.TabIndex = 37
        '
        'Pembayaran_kwitansi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(354, 616)
        Me.Controls.Add(Me.ThisPreview)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(370, 655)
        Me.Name = "Pembayaran_kwitansi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Preview Kwitansi Pembayaran"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnCetak As System.Windows.Forms.ToolStripButton
    Friend WithEvents ThisPreview As System.Windows.Forms.WebBrowser
End Class
