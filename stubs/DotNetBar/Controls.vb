' Stand-in for the DevComponents DotNetBar controls that GaldaRel's forms use. Each one is the
' WinForms control it extends, with the properties the designers set kept as plain values.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar
    ''' <summary>Visual style values that the designers set on Style, BackgroundStyle and Border.</summary>
    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderTop As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackColorGradientAngle As Integer
    End Class

    Public Class Office2007Form
        Inherits Form
        Public Property EnableGlass As Boolean = True
    End Class

    Public Class ButtonX
        Inherits Button
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property HotTrackingStyle As eHotTrackingStyle
    End Class

    Public Class LabelX
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    Public Class StyleManager
        Inherits Component
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        ''' <summary>
        ''' ManagerStyle is only stored here, whereas DotNetBar's StyleManager applies it to the
        ''' application's controls.
        ''' </summary>
        Public Property ManagerStyle As eStyle
    End Class

    ''' <summary>Balloon help shown through a WinForms ToolTip.</summary>
    Public Class BalloonTip
        Inherits Component
        Private ReadOnly tip As New ToolTip With {.IsBalloon = True}
        Public Property ShowCloseButton As Boolean
        Public Property DefaultBalloonWidth As Integer
        Public Property ShowAlways As Boolean
            Get
                Return tip.ShowAlways
            End Get
            Set(value As Boolean)
                tip.ShowAlways = value
            End Set
        End Property
        Public Property InitialDelay As Integer
            Get
                Return tip.InitialDelay
            End Get
            Set(value As Integer)
                tip.InitialDelay = value
            End Set
        End Property
        Public Sub SetBalloonText(control As Control, text As String)
            tip.SetToolTip(control, text)
        End Sub
        Public Sub SetBalloonCaption(control As Control, caption As String)
            ' The caption goes to the one shared ToolTip, so the last caption set shows for every
            ' control, whereas DotNetBar's BalloonTip keeps a caption for each control.
            tip.ToolTipTitle = caption
        End Sub
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>Message box shown through the WinForms MessageBox.</summary>
    Public NotInheritable Class MessageBoxEx
        Public Shared Property EnableGlass As Boolean = True
        Public Shared Property ButtonsDividerVisible As Boolean = True
        ''' <summary>
        ''' EnableGlass and ButtonsDividerVisible change nothing here: the box is the plain WinForms
        ''' one, not DotNetBar's own styled window.
        ''' </summary>
        Public Shared Function Show(text As String, caption As String) As DialogResult
            Return MessageBox.Show(text, caption)
        End Function
    End Class
End Namespace

Namespace DevComponents.Editors
    ''' <summary>Settings of a TextBoxX's extra buttons, which the forms leave hidden.</summary>
    Public Class CustomButton
        Public Property DisplayPosition As DevComponents.DotNetBar.eButtonDisplayPosition
        Public Property Image As Image
        Public Property Text As String
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Class TextBoxX
        Inherits TextBox
        Public ReadOnly Property Border As New ElementStyle
        Public ReadOnly Property ButtonCustom As New DevComponents.Editors.CustomButton
        Public ReadOnly Property ButtonCustom2 As New DevComponents.Editors.CustomButton
    End Class

    ''' <summary>Combo box that draws its own items when the form sets an owner-draw mode.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property Style As eDotNetBarStyle
        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor,
                                      TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    ''' <summary>Panel that draws a border and its Text as a title along its top edge.</summary>
    Public Class GroupPanel
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DrawTitleBox As Boolean
        Public Property TitleImagePosition As eTitleImagePosition
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property
        ''' <summary>
        ''' Drawing ignores Style, CanvasColor and DrawTitleBox: it gives a fixed gray border and a
        ''' bold title, not the look that DotNetBar's GroupPanel takes from its style settings.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
            Using titolo As New Font(Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, Text, titolo, New Point(4, 3), ForeColor)
            End Using
        End Sub
    End Class
End Namespace
