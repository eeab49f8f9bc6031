' Stand-in for the Guna.UI2.WinForms control library, which is not served here. Each control is
' its Windows Forms counterpart; the styling properties that the designer files set are kept as
' plain properties.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Guna.UI2.WinForms

    Public Enum MessageDialogButtons
        OK = MessageBoxButtons.OK
        YesNo = MessageBoxButtons.YesNo
    End Enum

    Public Enum MessageDialogIcon
        Warning = MessageBoxIcon.Warning
    End Enum

    Public Enum MessageDialogStyle
        Dark
    End Enum

    Public Class ControlState
        Public Property BorderColor As Color
        Public Property CustomBorderColor As Color
        Public Property FillColor As Color
        Public Property FillColor2 As Color
        Public Property ForeColor As Color
        Public Property PlaceholderForeColor As Color
    End Class

    Public Class Guna2GradientButton
        Inherits Button

        Public Property Animated As Boolean
        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property CustomBorderColor As Color
        Public ReadOnly Property DisabledState As New ControlState
        Public Property FillColor2 As Color
        Public Property FocusedColor As Color
        Public Shadows Property ImageAlign As HorizontalAlignment
        Public Property PressedColor As Color

        ''' <summary>
        ''' FillColor only sets BackColor, and FillColor2 and the border properties are only stored.
        ''' The button therefore draws flat, unlike Guna's gradient button.
        ''' </summary>
        Public Property FillColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property
    End Class

    Public Class Guna2ControlBox
        Inherits Guna2GradientButton

        Public Sub New()
            Text = "X"
        End Sub

        Public Property IconColor As Color

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            FindForm().Close()
        End Sub
    End Class

    Public Class Guna2TextBox
        Inherits TextBox

        Private startText As String

        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public ReadOnly Property DisabledState As New ControlState
        Public ReadOnly Property FocusedState As New ControlState
        Public ReadOnly Property HoverState As New ControlState
        ''' <summary>
        ''' PlaceholderText is only stored, so an empty box shows no placeholder, unlike Guna's text
        ''' box.
        ''' </summary>
        Public Property PlaceholderText As String

        Public Property DefaultText As String
            Get
                Return startText
            End Get
            Set(value As String)
                startText = value
                Text = value
            End Set
        End Property
    End Class

    Public Class Guna2ComboBox
        Inherits ComboBox

        Public Shadows Property BackColor As Color
        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        ' Kept apart from the base control, which draws its own items.
        Public Shadows Property DrawMode As DrawMode
        Public Property FocusedColor As Color
        Public ReadOnly Property FocusedState As New ControlState
    End Class

    Public Class Guna2HtmlLabel
        Inherits Label
    End Class

    Public Class Guna2ShadowPanel
        Inherits Panel

        Public Shadows Property BackColor As Color
        Public Property Radius As Integer
        ''' <summary>
        ''' Radius and ShadowColor are only stored, so neither rounded corners nor a shadow are
        ''' drawn, unlike Guna's panel.
        ''' </summary>
        Public Property ShadowColor As Color

        Public Property FillColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                MyBase.BackColor = value
            End Set
        End Property
    End Class

    Public Class ThemeRowsStyle
        Public Property BackColor As Color
        Public Property BorderStyle As DataGridViewCellBorderStyle
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property Height As Integer
        Public Property SelectionBackColor As Color
        Public Property SelectionForeColor As Color
    End Class

    Public Class ThemeHeaderStyle
        Public Property BackColor As Color
        Public Property BorderStyle As DataGridViewHeaderBorderStyle
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property HeaightSizeMode As DataGridViewColumnHeadersHeightSizeMode
        Public Property Height As Integer
    End Class

    Public Class DataGridViewTheme
        Public ReadOnly Property AlternatingRowsStyle As New ThemeRowsStyle
        Public Property BackColor As Color
        Public Property GridColor As Color
        Public ReadOnly Property HeaderStyle As New ThemeHeaderStyle
        Public Property [ReadOnly] As Boolean
        Public ReadOnly Property RowsStyle As New ThemeRowsStyle
    End Class

    Public Class Guna2DataGridView
        Inherits DataGridView

        ' A click selects the whole row, so that SelectedRows holds the record clicked.
        Public Sub New()
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
        End Sub

        ' Mono draws no text that is taller than its row: the rows are made tall enough for the
        ' cell fonts before any is added.
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Dim fonts = {DefaultCellStyle.Font, AlternatingRowsDefaultCellStyle.Font}.Where(Function(font) font IsNot Nothing)
            RowTemplate.Height = Math.Max(RowTemplate.Height, fonts.Max(Function(font) font.Height) + 10)
        End Sub

        ' Mono sizes AllCells columns before the added rows hold their values, so they are sized
        ' again once the values are in.
        Protected Overrides Sub OnRowsAdded(e As DataGridViewRowsAddedEventArgs)
            MyBase.OnRowsAdded(e)
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(Sub() AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)))
        End Sub

        ''' <summary>
        ''' ThemeStyle is only stored and never applied to the grid, whereas Guna styles the grid
        ''' from it.
        ''' </summary>
        Public ReadOnly Property ThemeStyle As New DataGridViewTheme
    End Class

    ''' <summary>
    ''' A ring of dots whose lit dot moves round while the indicator runs.
    ''' </summary>
    Public Class Guna2WinProgressIndicator
        Inherits Control

        Private WithEvents ticker As New Timer With {.Interval = 100}
        Private litDot As Integer

        Public Property CircleSize As Single
        Public Property ProgressColor As Color
        Public Property UseTransparentBackground As Boolean

        Private ReadOnly Property Running As Boolean
            Get
                Return ticker.Enabled
            End Get
        End Property

        Public Sub Start()
            ticker.Start()
        End Sub

        Public Sub [Stop]()
            ticker.Stop()
            Invalidate()
        End Sub

        Private Sub ticker_Tick(sender As Object, e As EventArgs) Handles ticker.Tick
            litDot = (litDot + 1) Mod 8
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim ring = Math.Min(Width, Height) / 2 - 6
            For dot = 0 To 7
                Dim angle = dot * Math.PI / 4
                Dim x = Width / 2 + ring * Math.Cos(angle) - 4
                Dim y = Height / 2 + ring * Math.Sin(angle) - 4
                Using brush As New SolidBrush(If(Running AndAlso dot = litDot, ProgressColor, Color.LightGray))
                    e.Graphics.FillEllipse(brush, CSng(x), CSng(y), 8, 8)
                End Using
            Next
        End Sub
    End Class

    Public Class Guna2MessageDialog
        Public Property Buttons As MessageDialogButtons
        Public Property Caption As String
        Public Property Icon As MessageDialogIcon
        ''' <summary>
        ''' Parent, Style and Text are ignored. Show always opens a plain MessageBox with Buttons
        ''' and Icon, not Guna's styled dialog centred on Parent.
        ''' </summary>
        Public Property Parent As Form
        Public Property Style As MessageDialogStyle
        Public Property Text As String

        Public Function Show(text As String) As DialogResult
            Return Show(text, Caption)
        End Function

        Public Function Show(text As String, caption As String) As DialogResult
            Return MessageBox.Show(text, caption, CType(Buttons, MessageBoxButtons), CType(Icon, MessageBoxIcon))
        End Function
    End Class

End Namespace
