<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dashboard_List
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ThisGridView = New System.Windows.Forms.DataGridView()
        CType(Me.ThisGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(11, 0, 0, 0)
        Me.Label1.Size = New System.Drawing.Size(1008, 49)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Pelayanan Hari Ini"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ThisGridView
        '
        Me.ThisGridView.AllowUserToAddRows = False
        Me.ThisGridView.AllowUserToDeleteRows = False
        Me.ThisGridView.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.ThisGridView.BackgroundColor = System.Drawing.Color.White
        Me.ThisGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ThisGridView.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ThisGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThisGridView.MultiSelect = False
        Me.ThisGridView.Name = "ThisGridView"
        Me.ThisGridView.ReadOnly = True
        Me.ThisGridView.RowHeadersWidth = 70
        Me.ThisGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ThisGridView.TabIndex = 3
        '
        'Dashboard_List
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1008, 687)
        Me.Controls.Add(Me.ThisGridView)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Dashboard_List"
        Me.Text = "Pelayanan Hari Ini"
        CType(Me.ThisGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents ThisGridView As System.Windows.Forms.DataGridView
End Class
