' Stand-in for the MetroSuite control library, which no package registry serves: the members the
' program's forms use, built on the matching Windows Forms controls. The colours are kept and
' used for painting where a plain control can show them.
Imports System.ComponentModel

Namespace MetroSuite.Design
    Public Enum Style
        Light
        Light1
        Dark
        Custom
    End Enum
End Namespace

Namespace MetroSuite
    Public Class MetroTextbox
        Inherits TextBox
        Public Property Style As Design.Style
        Public Property BorderColor As Color
        Public Property DefaultColor As Color
        Public Property DisabledColor As Color
        Public Property HoverColor As Color
        ''' <summary>
        ''' Stored only; the box never draws this text.
        ''' </summary>
        Public Property Watermark As String
        ' Characters that typing may not put into the box.
        Public Property IllegalChars As String = ""

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If Not String.IsNullOrEmpty(IllegalChars) AndAlso IllegalChars.Contains(e.KeyChar) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub
    End Class

    Public Class MetroChecker
        Inherits CheckBox
        Public Enum MetroCheckerSymbol
            CHECK_MARK
            CROSS
        End Enum
        Public Property Style As Design.Style
        Public Property CheckColor As Color
        Public Property CheckedBorderColor As Color
        Public Property DefaultColor As Color
        Public Property HoverColor As Color
        Public Property PressedColor As Color
        Public Property CheckerSymbol As MetroCheckerSymbol

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub
    End Class

    Public Class MetroComboBox
        Inherits ComboBox
        Public Property Style As Design.Style
        Public Property AccentColor As Color
        Public Property ArrowColor As Color
        Public Property BorderColor As Color
        Public Property DefaultColor As Color
        Public Property DisabledColor As Color
        Public Property SelectionColor As Color

        ' The forms set DrawMode OwnerDrawFixed, so the items are drawn here.
        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), Font, e.Bounds, ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            End If
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class MetroSwitch
        Inherits Control
        Private _checked As Boolean
        Public Event CheckedChanged(sender As Object, isChecked As Boolean)
        Public Property BorderColor As Color
        Public Property CheckColor As Color
        Public Property DefaultColor As Color
        Public Property HoverColor As Color
        Public Property SwitchColor As Color

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        End Sub

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                Invalidate()
                RaiseEvent CheckedChanged(Me, value)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = Not Checked
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
            Using back As New SolidBrush(If(_checked, CheckColor, DefaultColor)), knob As New SolidBrush(SwitchColor), pen As New Pen(BorderColor)
                e.Graphics.FillRectangle(back, r)
                e.Graphics.DrawRectangle(pen, r)
                Dim w = Height - 4
                e.Graphics.FillRectangle(knob, If(_checked, Width - w - 2, 2), 2, w, w)
            End Using
        End Sub
    End Class

    Public Class MetroTabControl
        Inherits TabControl
        Public Property Style As Design.Style
        ''' <summary>
        ''' Stored only; switching pages is never animated here.
        ''' </summary>
        Public Property AnimationSpeed As Integer
        ' Keeps Ctrl+Tab and the like from switching the pages; the buttons switch them.
        Public Property BlockShortcuts As Boolean
        ''' <summary>
        ''' Shadows TabControl.Appearance, so a value set here is only stored and never changes how
        ''' the tabs are drawn.
        ''' </summary>
        Public Shadows Property Appearance As Appearance
        Public Property AutoBackColor As Boolean
        Public Property BorderColor As Color
        Public Property HeaderForeColor As Color
        Public Property HeaderItemColor As Color
        Public Property HoverBorderColor As Color
        Public Property HoverColor As Color
        Public Property ImageWidth As Integer
        Public Property ItemColor As Color
        Public Property ItemForeColor As Color
        Public Property SelectedBorderColor As Color
        Public Property SelectedForeColor As Color
        Public Property SelectedItemColor As Color
        Public Property SelectedItemLineColor As Color
        Public Property SelectedItemLineWidth As Integer
        Public Property SelectedTabIsBold As Boolean
        Public Property TabContainerColor As Color
        Public Property TriangleWidth As Integer

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            If BlockShortcuts AndAlso (keyData And Keys.Control) = Keys.Control AndAlso (keyData And Keys.KeyCode) = Keys.Tab Then Return True
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function
    End Class
End Namespace

Namespace MetroSuite.Components
    ' Puts DefaultText up as a notice at the bottom of its ContainerControl for a few seconds.
    Public Class MetroAlert
        Inherits Component
        Public Property DefaultText As String
        Public Property ContainerControl As ContainerControl
        Public Property BorderColor As Color
        Public Property BoxColor As Color
        Public Property CloseButtonColor As Color
        Public Property EffectColor As Color
        Public Property ForeColor As Color = Color.White
        Public Property HasCloseButton As Boolean
        Public Property HatchEffect As Drawing2D.HatchStyle
        Public Property Image As Image
        Private WithEvents closeTimer As New Timer With {.Interval = 4000}
        Private box As Label

        Public Sub Show()
            If ContainerControl Is Nothing Then Return
            If box Is Nothing OrElse box.IsDisposed Then
                box = New Label With {.Name = "MetroAlertBox", .Dock = DockStyle.Bottom, .Height = 48, .TextAlign = ContentAlignment.MiddleCenter}
                AddHandler box.Click, Sub() Hide()
            End If
            box.Text = DefaultText
            box.BackColor = BoxColor
            box.ForeColor = ForeColor
            ContainerControl.Controls.Add(box)
            box.BringToFront()
            closeTimer.Stop()
            closeTimer.Start()
        End Sub

        Private Sub Hide() Handles closeTimer.Tick
            closeTimer.Stop()
            If box IsNot Nothing AndAlso box.Parent IsNot Nothing Then box.Parent.Controls.Remove(box)
        End Sub
    End Class

    ' Animates clicks on ClickControl; the stand-in keeps the settings only.
    Public Class MetroAnimator
        Inherits Component
        Public Property ClickControl As Control
        Public Property Speed As Integer
    End Class
End Namespace
