' Stand-in for Stimulsoft.Controls (Stimulsoft.Controls.Win.dll): the Sti* controls FreightUI's
' forms use, each the nearest System.Windows.Forms control with the members the code sets.
Namespace Stimulsoft.Controls

    Public Class StiComboBox
        Inherits ComboBox
    End Class

    Public Class StiButton
        Inherits Button

        ''' <summary>True lets the text wrap onto more lines; False keeps one line, cut with an ellipsis.</summary>
        Public Property WordWrap As Boolean
            Get
                Return Not AutoEllipsis
            End Get
            Set(value As Boolean)
                AutoEllipsis = Not value
            End Set
        End Property
    End Class

    Public Class StiGroupBox
        Inherits GroupBox
    End Class

    Public Class StiTextBox
        Inherits TextBox
    End Class

    ''' <summary>A button that can open a drop-down menu below itself when clicked.</summary>
    Public Class StiToolButton
        Inherits Button

        Public Property Draw3DButton As Boolean = True
        Public Property DropDownMenu As ContextMenuStrip

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If DropDownMenu IsNot Nothing Then DropDownMenu.Show(Me, New Point(0, Height))
        End Sub
    End Class

    ''' <summary>A caption followed by a horizontal line, separating groups of controls.</summary>
    Public Class StiGroupLine
        Inherits Control

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim textWidth As Integer = 0
            If Text <> "" Then
                TextRenderer.DrawText(e.Graphics, Text, Font, New Point(0, 0), ForeColor)
                textWidth = TextRenderer.MeasureText(Text, Font).Width + 2
            End If
            Dim y As Integer = Math.Max(0, Font.Height \ 2)
            e.Graphics.DrawLine(SystemPens.ControlDark, textWidth, y, Width - 1, y)
        End Sub
    End Class

End Namespace
