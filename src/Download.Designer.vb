<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Download
    Inherits DevComponents.DotNetBar.Metro.MetroForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Download))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnSaveRef = New DevComponents.DotNetBar.ButtonX()
        Me.BtnRemRev = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(49, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Download Now?"
        '
        'BtnSaveRef
        '
        Me.BtnSaveRef.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnSaveRef.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.BtnSaveRef.Location = New System.Drawing.Point(11, 51)
        Me.BtnSaveRef.Name = "BtnSaveRef"
        Me.BtnSaveRef.Size = New System.Drawing.Size(72, 21)
        Me.BtnSaveRef.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.BtnSaveRef.TabIndex = 34
        Me.BtnSaveRef.Text = "Yes"
        '
        'BtnRemRev
        '
        Me.BtnRemRev.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnRemRev.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.BtnRemRev.Location = New System.Drawing.Point(105, 51)
        Me.BtnRemRev.Name = "BtnRemRev"
        Me.BtnRemRev.Size = New System.Drawing.Size(72, 21)
        Me.BtnRemRev.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.BtnRemRev.TabIndex = 33
        Me.BtnRemRev.Text = "No"
        '
        'Download
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(189, 81)
        Me.Controls.Add(Me.BtnSaveRef)
        Me.Controls.Add(Me.BtnRemRev)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Download"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Confirm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents BtnSaveRef As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnRemRev As DevComponents.DotNetBar.ButtonX
End Class
