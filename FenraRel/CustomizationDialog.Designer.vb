<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomizationDialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustomizationDialog))
        Me.CustomizationControl1 = New DevExpress.XtraBars.Customization.CustomizationControl()
        Me.SuspendLayout()
        '
        'CustomizationControl1
        '
        Me.CustomizationControl1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CustomizationControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomizationControl1.Location = New System.Drawing.Point(0, 0)
        Me.CustomizationControl1.Name = "CustomizationControl1"
        Me.CustomizationControl1.Size = New System.Drawing.Size(370, 306)
        Me.CustomizationControl1.TabIndex = 0
        '
        'CustomizationDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(370, 306)
        Me.Controls.Add(Me.CustomizationControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CustomizationDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Customization"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CustomizationControl1 As DevExpress.XtraBars.Customization.CustomizationControl
End Class
