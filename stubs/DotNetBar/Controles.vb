' Stand-in for DevComponents DotNetBar (DevComponents.DotNetBar.dll): LabelX, TextBoxX, ButtonX,
' ExpandablePanel and MetroForm as the matching Windows Forms controls, so the events the forms
' handle are the ordinary ones.
Namespace DevComponents.DotNetBar

    ''' <summary>A Label whose text is centred vertically, as DotNetBar draws it.</summary>
    Public Class LabelX
        Inherits Label

        Public ReadOnly Property BackgroundStyle As New ElementStyle

        Public Sub New()
            TextAlign = ContentAlignment.MiddleLeft
        End Sub

        Public Property PaddingLeft As Integer
            Get
                Return Padding.Left
            End Get
            Set(value As Integer)
                Padding = New Padding(value, Padding.Top, Padding.Right, Padding.Bottom)
            End Set
        End Property

        ''' <summary>Horizontal alignment of the text (Near, Center, Far).</summary>
        Public Property TextAlignment As StringAlignment
            Get
                Select Case TextAlign
                    Case ContentAlignment.MiddleCenter : Return StringAlignment.Center
                    Case ContentAlignment.MiddleRight : Return StringAlignment.Far
                    Case Else : Return StringAlignment.Near
                End Select
            End Get
            Set(value As StringAlignment)
                Select Case value
                    Case StringAlignment.Center : TextAlign = ContentAlignment.MiddleCenter
                    Case StringAlignment.Far : TextAlign = ContentAlignment.MiddleRight
                    Case Else : TextAlign = ContentAlignment.MiddleLeft
                End Select
            End Set
        End Property
    End Class

    ''' <summary>A Button; the colour table, style and shape only change looks.</summary>
    Public Class ButtonX
        Inherits Button

        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property Shape As RoundRectangleShapeDescriptor

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property

        Public Property ImagePosition As eImagePosition
            Get
                Return eImagePosition.Right
            End Get
            Set(value As eImagePosition)
                ImageAlign = ContentAlignment.MiddleRight
                TextImageRelation = TextImageRelation.TextBeforeImage
            End Set
        End Property

        Public Property TextAlignment As eButtonTextAlignment
            Get
                Return eButtonTextAlignment.Left
            End Get
            Set(value As eButtonTextAlignment)
                TextAlign = ContentAlignment.MiddleLeft
            End Set
        End Property
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>A TextBox that shows its WatermarkText in grey while it is empty and not focused.</summary>
    Public Class TextBoxX
        Inherits TextBox

        Private Const WM_PAINT As Integer = &HF
        Private _watermarkText As String = ""

        Public ReadOnly Property Border As New ElementStyle
        Public Property WatermarkImageAlignment As ContentAlignment

        Public Property WatermarkText As String
            Get
                Return _watermarkText
            End Get
            Set(value As String)
                _watermarkText = If(value, "")
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            If m.Msg = WM_PAINT AndAlso _watermarkText <> "" AndAlso TextLength = 0 AndAlso Not Focused Then
                Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis
                If TextAlign = HorizontalAlignment.Center Then flags = flags Or TextFormatFlags.HorizontalCenter
                If TextAlign = HorizontalAlignment.Right Then flags = flags Or TextFormatFlags.Right
                Using g As Graphics = CreateGraphics()
                    TextRenderer.DrawText(g, _watermarkText, Font, ClientRectangle, SystemColors.GrayText, BackColor, flags)
                End Using
            End If
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' A Panel with a title bar; a click on the title collapses the panel to the title or expands it
    ''' back to its expanded height.
    ''' </summary>
    Public Class ExpandablePanel
        Inherits Panel

        Private ReadOnly _titulo As New Label
        Private _expanded As Boolean = True

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property ExpandedBounds As Rectangle
        Public ReadOnly Property Style As New ItemStyleEx
        Public ReadOnly Property TitleStyle As New ItemStyleEx

        Public Sub New()
            _titulo.Dock = DockStyle.Top
            _titulo.Height = 26
            _titulo.TextAlign = ContentAlignment.MiddleCenter
            _titulo.BorderStyle = BorderStyle.FixedSingle
            _titulo.BackColor = SystemColors.ControlLight
            AddHandler _titulo.Click, Sub() Expanded = Not Expanded
            Controls.Add(_titulo)
        End Sub

        ''' <summary>The title stays behind the panel's controls, where DotNetBar paints it.</summary>
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            _titulo.SendToBack()
        End Sub

        Public Property TitleText As String
            Get
                Return _titulo.Text
            End Get
            Set(value As String)
                _titulo.Text = value
            End Set
        End Property

        Public Property TitleHeight As Integer
            Get
                Return _titulo.Height
            End Get
            Set(value As Integer)
                _titulo.Height = value
                If Not _expanded Then Height = value
            End Set
        End Property

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                If value = _expanded Then Return
                _expanded = value
                If value Then
                    If ExpandedBounds.Height > 0 Then Height = ExpandedBounds.Height
                Else
                    ExpandedBounds = Bounds
                    Height = TitleHeight
                End If
            End Set
        End Property
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro

    ''' <summary>A Form with the Metro look.</summary>
    Public Class MetroForm
        Inherits Form
    End Class

End Namespace
