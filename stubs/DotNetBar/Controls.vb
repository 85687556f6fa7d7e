' Stand-in for DevComponents DotNetBar: labels, buttons, check box, image and line, each on its
' Windows Forms class. Labels and buttons show their text with the markup tags taken out.

Friend Module Markup

    ' Takes out the tags <b>, <i> and <font ...> and their closing tags.
    Friend Function Strip(ByVal text As String) As String
        Return Regex.Replace(If(text, ""), "</?(b|i|font)\b[^>]*>", "", RegexOptions.IgnoreCase)
    End Function

End Module

Public Class LabelX
    Inherits Label

    Public ReadOnly Property BackgroundStyle As New BackgroundStyle
    Public Property Style As eDotNetBarStyle
    Public Property TextAlignment As StringAlignment = StringAlignment.Near
    Public Property TextLineAlignment As StringAlignment = StringAlignment.Center
    Public Property VerticalTextTopUp As Boolean
    Public Property WordWrap As Boolean

    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            MyBase.Text = Markup.Strip(value)
        End Set
    End Property

    ' Draws the image at the left, then the text beside it in the alignments that the designer sets.
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim bounds As Rectangle = ClientRectangle
        If Image IsNot Nothing Then
            e.Graphics.DrawImage(Image, 0, (Height - Image.Height) \ 2)
            bounds.X += Image.Width
            bounds.Width -= Image.Width
        End If
        Using format As New StringFormat With {.Alignment = TextAlignment, .LineAlignment = TextLineAlignment}, brush As New SolidBrush(ForeColor)
            If Not WordWrap Then format.FormatFlags = StringFormatFlags.NoWrap
            e.Graphics.DrawString(Text, Font, brush, bounds, format)
        End Using
    End Sub
End Class

Public Class ButtonX
    Inherits Button

    Public Property AntiAlias As Boolean
    Public Property ColorTable As eButtonColor
    Public Property Style As eDotNetBarStyle
    Public Property Symbol As String
    Public Property SymbolColor As Color
    Public Property SymbolSize As Single

    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            MyBase.Text = Markup.Strip(value)
        End Set
    End Property
End Class

Namespace Controls

    Public Class ReflectionLabel
        Inherits LabelX
    End Class

    ' Shows its Image and its text beside it.
    Public Class WarningBox
        Inherits LabelX

        Public Property CloseButtonVisible As Boolean
        Public Property ColorScheme As eWarningBoxColorScheme
        Public Property OptionsButtonVisible As Boolean
    End Class

    Public Class ReflectionImage
        Inherits PictureBox

        Public ReadOnly Property BackgroundStyle As New BackgroundStyle
    End Class

    ' A horizontal line through the middle, in the fore colour.
    Public Class Line
        Inherits Label

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Using pen As New Pen(ForeColor)
                e.Graphics.DrawLine(pen, 0, Height \ 2, Width, Height \ 2)
            End Using
        End Sub
    End Class

    ' In RadioButton style a click checks it and never unchecks it.
    Public Class CheckBoxX
        Inherits CheckBox

        Private m_CheckBoxStyle As eCheckBoxStyle

        Public ReadOnly Property BackgroundStyle As New BackgroundStyle
        Public Property CheckValue As Object
        Public Property Style As eDotNetBarStyle

        Public Property CheckBoxStyle As eCheckBoxStyle
            Get
                Return m_CheckBoxStyle
            End Get
            Set(ByVal value As eCheckBoxStyle)
                m_CheckBoxStyle = value
                AutoCheck = (value <> eCheckBoxStyle.RadioButton)
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If CheckBoxStyle = eCheckBoxStyle.RadioButton Then Checked = True
            MyBase.OnClick(e)
        End Sub
    End Class

End Namespace
