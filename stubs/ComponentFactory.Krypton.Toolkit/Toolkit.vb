' Stand-in for the Krypton Toolkit, which NuGet does not serve. Plain Windows Forms controls that
' keep what the designer code sets on them and show it: a button's text in its text colour on its
' back colour, headers' headings, label and link texts, a header group's heading above its panel.
' Only the members that the program calls are here.
Imports System.Drawing.Drawing2D

Namespace ComponentFactory.Krypton.Toolkit

    <Flags()>
    Public Enum PaletteDrawBorders
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    Public Enum InheritBool
        Inherit
        [True]
        [False]
    End Enum

    Public Enum PaletteRelativeAlign
        Near
        Center
        Far
    End Enum

    Public Class PaletteBack
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property Draw As InheritBool
    End Class

    Public Class PaletteBorder
        Public Property Color1 As Color
        Public Property DrawBorders As PaletteDrawBorders
        Public Property Rounding As Integer
    End Class

    Public Class PaletteText
        Public Property Color1 As Color
        Public Property TextH As PaletteRelativeAlign
        Public Property TextV As PaletteRelativeAlign
    End Class

    Public Class PaletteContent
        Public ReadOnly Property ShortText As New PaletteText
    End Class

    ''' <summary>The colours, borders and text settings of one state of a control.</summary>
    Public Class PaletteState
        Public ReadOnly Property Back As New PaletteBack
        Public ReadOnly Property Border As New PaletteBorder
        Public ReadOnly Property Content As New PaletteContent
    End Class

    Public Class PaletteHeaderGroupState
        Inherits PaletteState

        Public Sub New(headerPrimary As PaletteState)
            Me.HeaderPrimary = headerPrimary
        End Sub

        Public ReadOnly Property HeaderPrimary As PaletteState
    End Class

    ''' <summary>Values.Text and the control's own Text are one value, so a binding to Text shows.</summary>
    Public Class TextValues
        Private ReadOnly _owner As Control

        Public Sub New(owner As Control)
            _owner = owner
        End Sub

        Public Property Text As String
            Get
                Return _owner.Text
            End Get
            Set(value As String)
                _owner.Text = value
            End Set
        End Property
    End Class

    Public Class HeaderValues
        Public Property Heading As String
        Public Property Description As String
        Public Property Image As Image
    End Class

    Friend Module Painting

        Sub DrawBorders(g As Graphics, bounds As Rectangle, color As Color, borders As PaletteDrawBorders)
            Using pen As New Pen(If(color.IsEmpty, SystemColors.ControlDark, color))
                Dim r As Integer = bounds.Right - 1, b As Integer = bounds.Bottom - 1
                If (borders And PaletteDrawBorders.Top) <> 0 Then g.DrawLine(pen, bounds.Left, bounds.Top, r, bounds.Top)
                If (borders And PaletteDrawBorders.Bottom) <> 0 Then g.DrawLine(pen, bounds.Left, b, r, b)
                If (borders And PaletteDrawBorders.Left) <> 0 Then g.DrawLine(pen, bounds.Left, bounds.Top, bounds.Left, b)
                If (borders And PaletteDrawBorders.Right) <> 0 Then g.DrawLine(pen, r, bounds.Top, r, b)
            End Using
        End Sub

        Function Align(horizontal As PaletteRelativeAlign, vertical As PaletteRelativeAlign) As TextFormatFlags
            Dim horizontalFlags() As TextFormatFlags = {TextFormatFlags.Left, TextFormatFlags.HorizontalCenter, TextFormatFlags.Right}
            Dim verticalFlags() As TextFormatFlags = {TextFormatFlags.Top, TextFormatFlags.VerticalCenter, TextFormatFlags.Bottom}
            Return horizontalFlags(horizontal) Or verticalFlags(vertical) Or TextFormatFlags.SingleLine
        End Function

    End Module

    Public Class KryptonForm
        Inherits Form

        Public Property AllowButtonSpecToolTips As Boolean
        ''' <summary>
        ''' Both properties are only stored. This form keeps the standard window frame and never
        ''' shows TextExtra, whereas the Krypton form draws its own caption, which includes that
        ''' text.
        ''' </summary>
        Public Property TextExtra As String
    End Class

    Public Class KryptonManager
        Inherits Component

        ''' <summary>
        ''' Only joins the container. The Krypton manager also sets the palette that every Krypton
        ''' control uses, which this stub never does.
        ''' </summary>
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class KryptonPalette
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Paints its text in StateCommon's text colour on StateNormal's back and border.</summary>
    Public Class KryptonButton
        Inherits Button

        Public Sub New()
            Values = New TextValues(Me)
        End Sub

        Public ReadOnly Property Values As TextValues
        Public ReadOnly Property StateCommon As New PaletteState
        Public ReadOnly Property StateNormal As New PaletteState
        Public ReadOnly Property OverrideDefault As New PaletteState
        Public ReadOnly Property OverrideFocus As New PaletteState

        ''' <summary>
        ''' Always paints StateNormal, so hover, press, focus and disabled all look the same, unlike
        ''' Krypton's button, which switches to its other state palettes. OverrideDefault and
        ''' OverrideFocus are kept but never read.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim back As PaletteBack = StateNormal.Back
            Using brush As New LinearGradientBrush(ClientRectangle, back.Color1, back.Color2, LinearGradientMode.Vertical)
                e.Graphics.FillRectangle(brush, ClientRectangle)
            End Using
            DrawBorders(e.Graphics, ClientRectangle, StateNormal.Border.Color1, StateNormal.Border.DrawBorders)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, StateCommon.Content.ShortText.Color1,
                                  Align(PaletteRelativeAlign.Center, PaletteRelativeAlign.Center))
        End Sub
    End Class

    ''' <summary>Paints Values.Heading, and Values.Description at its right, with StateCommon's settings.</summary>
    Public Class KryptonHeader
        Inherits Control

        Public ReadOnly Property Values As New HeaderValues
        Public ReadOnly Property StateCommon As New PaletteState

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            ' Clears to a fixed system colour instead of StateCommon.Back's Color1 and Color2, and
            ' draws both texts in ForeColor rather than ShortText.Color1, unlike Krypton, which
            ' paints the header from those palette values.
            If StateCommon.Back.Draw <> InheritBool.False Then e.Graphics.Clear(SystemColors.ControlLight)
            DrawBorders(e.Graphics, ClientRectangle, StateCommon.Border.Color1, StateCommon.Border.DrawBorders)
            Dim text As PaletteText = StateCommon.Content.ShortText
            Using bold As New Font(Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, Values.Heading, bold, ClientRectangle, ForeColor, Align(text.TextH, text.TextV))
            End Using
            TextRenderer.DrawText(e.Graphics, Values.Description, Font, ClientRectangle, ForeColor,
                                  Align(PaletteRelativeAlign.Far, PaletteRelativeAlign.Center))
        End Sub
    End Class

    ''' <summary>A header docked at the top, over Panel, which holds the group's controls.</summary>
    Public Class KryptonHeaderGroup
        Inherits KryptonPanel

        Private ReadOnly _header As New KryptonHeader With {.Dock = DockStyle.Top, .Height = 30}

        Public Sub New()
            Panel.Dock = DockStyle.Fill
            Controls.Add(Panel)
            Controls.Add(_header)
            StateCommon = New PaletteHeaderGroupState(_header.StateCommon)
        End Sub

        ''' <summary>
        ''' Sizes Panel at once as well: docking waits for ResumeLayout, and the designer code anchors
        ''' Panel's controls while layout is suspended, against Panel's size.
        ''' </summary>
        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            Panel.Bounds = New Rectangle(0, _header.Height, Width, Math.Max(0, Height - _header.Height))
        End Sub

        Public ReadOnly Property Panel As New KryptonPanel
        Public ReadOnly Property StateCommon As PaletteHeaderGroupState
        Public Property HeaderVisibleSecondary As Boolean

        Public ReadOnly Property ValuesPrimary As HeaderValues
            Get
                Return _header.Values
            End Get
        End Property
    End Class

    Public Class KryptonLabel
        Inherits Label

        Public Sub New()
            AutoSize = True
            Values = New TextValues(Me)
        End Sub

        Public ReadOnly Property Values As TextValues
    End Class

    Public Class KryptonLinkLabel
        Inherits LinkLabel

        Public Sub New()
            AutoSize = True
            Values = New TextValues(Me)
        End Sub

        Public ReadOnly Property Values As TextValues
    End Class

    Public Class KryptonRichTextBox
        Inherits RichTextBox

        Public ReadOnly Property StateCommon As New PaletteState
    End Class

End Namespace
