<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form43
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form43))
        Me.wata = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'wata
        '
        Me.wata.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.wata.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wata.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wata.Location = New System.Drawing.Point(0, 0)
        Me.wata.Margin = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.wata.Multiline = True
        Me.wata.Name = "wata"
        Me.wata.ReadOnly = True
        Me.wata.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.wata.Size = New System.Drawing.Size(284, 262)
        Me.wata.TabIndex = 2
        Me.wata.TabStop = False
        Me.wata.Text = resources.GetString("wata.Text")
        Me.wata.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form43
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.wata)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "Form43"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "حه‌رفی   ت"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents wata As TextBox
End Class
