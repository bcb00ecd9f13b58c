Imports System.Windows.Forms
Imports System.Drawing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FromMsgBox1
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FromMsgBox1))
        Me.RbtDPU = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.RbtDPG = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnYes = New DevComponents.DotNetBar.ButtonX()
        Me.BtnNo = New DevComponents.DotNetBar.ButtonX()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout
        '
        'RbtDPU
        '
        Me.RbtDPU.BackColor = System.Drawing.Color.Transparent
        Me.RbtDPU.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RbtDPU.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.RbtDPU.CheckSignSize = New System.Drawing.Size(15, 15)
        Me.RbtDPU.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.RbtDPU.ForeColor = System.Drawing.Color.Black
        Me.RbtDPU.Location = New System.Drawing.Point(7, 52)
        Me.RbtDPU.Name = "RbtDPU"
        Me.RbtDPU.Size = New System.Drawing.Size(150, 18)
        Me.RbtDPU.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.RbtDPU.TabIndex = 40
        Me.RbtDPU.Text = "DpFileList Update"
        Me.RbtDPU.TextColor = System.Drawing.Color.Black
        Me.ToolTip1.SetToolTip(Me.RbtDPU, "By CodeSmith")
        '
        'RbtDPG
        '
        Me.RbtDPG.BackColor = System.Drawing.Color.Transparent
        Me.RbtDPG.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RbtDPG.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.RbtDPG.CheckSignSize = New System.Drawing.Size(15, 15)
        Me.RbtDPG.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.RbtDPG.ForeColor = System.Drawing.Color.Black
        Me.RbtDPG.Location = New System.Drawing.Point(7, 28)
        Me.RbtDPG.Name = "RbtDPG"
        Me.RbtDPG.Size = New System.Drawing.Size(150, 18)
        Me.RbtDPG.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.RbtDPG.TabIndex = 39
        Me.RbtDPG.Text = "DpFileList Generator"
        Me.RbtDPG.TextColor = System.Drawing.Color.Black
        Me.ToolTip1.SetToolTip(Me.RbtDPG, "by Devon Sample")
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Location = New System.Drawing.Point(70, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 13)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Edit DpFileList.bin?"
        '
        'BtnYes
        '
        Me.BtnYes.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnYes.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.BtnYes.Location = New System.Drawing.Point(163, 25)
        Me.BtnYes.Name = "BtnYes"
        Me.BtnYes.Size = New System.Drawing.Size(72, 21)
        Me.BtnYes.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnYes.TabIndex = 37
        Me.BtnYes.Text = "Yes"
        '
        'BtnNo
        '
        Me.BtnNo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnNo.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.BtnNo.Location = New System.Drawing.Point(163, 49)
        Me.BtnNo.Name = "BtnNo"
        Me.BtnNo.Size = New System.Drawing.Size(72, 21)
        Me.BtnNo.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.BtnNo.TabIndex = 36
        Me.BtnNo.Text = "No"
        '
        'FromMsgBox1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(243, 79)
        Me.ControlBox = false
        Me.Controls.Add(Me.RbtDPU)
        Me.Controls.Add(Me.RbtDPG)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnYes)
        Me.Controls.Add(Me.BtnNo)
        Me.DoubleBuffered = true
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Name = "FromMsgBox1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Confirm"
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents RbtDPU As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents RbtDPG As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnYes As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnNo As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
