' Stand-in for the DotNetBar input controls (not to be had here), on WinForms: text box, combo
' box, check box that can act as a radio button, switch, progress bar and captioned group panel.
Namespace DevComponents.DotNetBar.Controls

    Public Class InputButtonSettings
        Public Property Tooltip As String
    End Class

    Public Class TextBoxX
        Inherits TextBox

        Public ReadOnly Property Border As New ElementStyle
        Public ReadOnly Property ButtonCustom As New InputButtonSettings
        Public ReadOnly Property ButtonCustom2 As New InputButtonSettings
        Public Property DisabledBackColor As Color
        Public Property PreventEnterBeep As Boolean
        Public Property WatermarkText As String
    End Class

    ''' <summary>
    ''' The designer sets DrawMode to OwnerDrawFixed, so the combo box draws its own items.
    ''' </summary>
    Public Class ComboBoxEx
        Inherits ComboBox

        Public Property Style As eDotNetBarStyle
        Public Property WatermarkText As String

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.VerticalCenter)
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    ''' <summary>
    ''' With CheckBoxStyle RadioButton a click only checks the box, and checking it unchecks its
    ''' radio siblings before its own CheckedChanged is raised.
    ''' </summary>
    Public Class CheckBoxX
        Inherits CheckBox

        Private boxStyle As eCheckBoxStyle

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property CheckSignSize As Size
        Public Property Style As eDotNetBarStyle

        Public Property CheckBoxStyle As eCheckBoxStyle
            Get
                Return boxStyle
            End Get
            Set(ByVal value As eCheckBoxStyle)
                boxStyle = value
                AutoCheck = value <> eCheckBoxStyle.RadioButton
            End Set
        End Property

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(ByVal value As Color)
                ForeColor = value
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If boxStyle = eCheckBoxStyle.RadioButton Then Checked = True
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            If boxStyle = eCheckBoxStyle.RadioButton AndAlso Checked AndAlso Parent IsNot Nothing Then
                For Each sibling As CheckBoxX In Parent.Controls.OfType(Of CheckBoxX)()
                    If sibling IsNot Me AndAlso sibling.CheckBoxStyle = eCheckBoxStyle.RadioButton Then sibling.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    ''' <summary>
    ''' A click toggles Value; the switch shows OnText or OffText in its colours, with the knob on
    ''' the right when on and on the left when off.
    ''' </summary>
    Public Class SwitchButton
        Inherits Control

        Private isOn As Boolean

        Public Event ValueChanged As EventHandler

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
        Public Property OnText As String
        Public Property OffText As String
        Public Property OnTextColor As Color
        Public Property OffTextColor As Color
        Public Property OnBackColor As Color
        Public Property OffBackColor As Color
        Public Property SwitchBackColor As Color
        Public Property SwitchBorderColor As Color
        Public Property SwitchWidth As Integer

        Public Property Value As Boolean
            Get
                Return isOn
            End Get
            Set(ByVal value As Boolean)
                If value = isOn Then Return
                isOn = value
                Invalidate()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            Value = Not Value
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.Clear(If(isOn, OnBackColor, OffBackColor))
            Dim knob As New Rectangle(If(isOn, Width - SwitchWidth, 0), 0, SwitchWidth - 1, Height - 1)
            Dim textArea As New Rectangle(If(isOn, 0, SwitchWidth), 0, Width - SwitchWidth, Height)
            Using brush As New SolidBrush(SwitchBackColor), pen As New Pen(SwitchBorderColor)
                e.Graphics.FillRectangle(brush, knob)
                e.Graphics.DrawRectangle(pen, knob)
            End Using
            TextRenderer.DrawText(e.Graphics, If(isOn, OnText, OffText), Font, textArea, If(isOn, OnTextColor, OffTextColor), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Shadows Property Style As eDotNetBarStyle
    End Class

    ''' <summary>
    ''' A panel with its Text as a caption over the top; the controls put into it sit under the
    ''' caption, as their locations are measured from there.
    ''' </summary>
    Public Class GroupPanel
        Inherits Panel

        Private Const CaptionHeight As Integer = 18

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            e.Control.Top += CaptionHeight
            MyBase.OnControlAdded(e)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            Invalidate()
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(0, 0, Width, CaptionHeight), ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
        End Sub
    End Class

End Namespace
