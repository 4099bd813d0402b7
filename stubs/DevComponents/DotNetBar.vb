' Stand-in for DevComponents DotNetBar: namespaces DevComponents.DotNetBar (OfficeForm, ButtonX, LabelX,
' SuperTabControl/SuperTabControlPanel/SuperTabItem, style enums) and DevComponents.DotNetBar.Rendering,
' written from what WELDETOR calls, on top of the plain Windows Forms controls.
Namespace DevComponents.DotNetBar

    Public Enum eDotNetBarStyle
        Office2007
        Office2010
        StyleManagerControlled
    End Enum

    Public Enum eButtonColor
        BlueWithBackground
    End Enum

    Public Enum eColorSchemePart
        None
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eStyleBorderType
        None
        Solid
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
        Far
    End Enum

    Public Enum eShortcut
        None
        F2
    End Enum

    Public Enum eSuperTabStyle
        Office2007
        Office2010Attached
    End Enum

    ''' <summary>
    ''' Estilo de un elemento. Solo BackColor tiene efecto (repinta el control dueño); el resto guarda su valor.
    ''' </summary>
    Public Class ElementStyle
        Private ReadOnly mvarDueño As Control
        Private mvarBackColor As Color = Color.Empty

        Public Sub New(ByVal dueño As Control)
            mvarDueño = dueño
        End Sub

        Public Property BackColor As Color
            Get
                Return mvarBackColor
            End Get
            Set(ByVal value As Color)
                mvarBackColor = value
                If mvarDueño IsNot Nothing Then mvarDueño.Invalidate()
            End Set
        End Property

        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderBottomColorSchemePart As eColorSchemePart
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderTopWidth As Integer
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property TextLineAlignment As eStyleTextAlignment
    End Class

    ''' <summary>Formulario base de la aplicación.</summary>
    Public Class OfficeForm
        Inherits Form
    End Class

    ''' <summary>
    ''' ColorTable and Style are only stored in this stub, and the button draws as a standard
    ''' Windows Forms button. DotNetBar's ButtonX, by contrast, paints itself according to these
    ''' settings.
    ''' </summary>
    Public Class ButtonX
        Inherits Button
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>
    ''' Etiqueta que pinta su propio fondo (BackgroundStyle.BackColor), el símbolo delante del texto y la
    ''' alineación horizontal de TextAlignment.
    ''' </summary>
    Public Class LabelX
        Inherits Label
        Private mvarSymbol As String = ""
        Private mvarTextAlignment As StringAlignment = StringAlignment.Near

        Public Sub New()
            BackgroundStyle = New ElementStyle(Me)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property BackgroundStyle As ElementStyle

        Public Property Symbol As String
            Get
                Return mvarSymbol
            End Get
            Set(ByVal value As String)
                mvarSymbol = If(value, "")
                Invalidate()
            End Set
        End Property

        ' Cada asignación de Text avisa con TextChanged, aunque el texto no cambie.
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                If MyBase.Text = value Then OnTextChanged(EventArgs.Empty) Else MyBase.Text = value
            End Set
        End Property

        Public Property TextAlignment As StringAlignment
            Get
                Return mvarTextAlignment
            End Get
            Set(ByVal value As StringAlignment)
                mvarTextAlignment = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            ' No se llama a la base: el texto se dibuja aquí, con el símbolo y la alineación propios
            If Not BackgroundStyle.BackColor.IsEmpty Then
                Using brocha As New SolidBrush(BackgroundStyle.BackColor)
                    e.Graphics.FillRectangle(brocha, ClientRectangle)
                End Using
            End If
            Dim formato As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak
            If mvarTextAlignment = StringAlignment.Center Then formato = formato Or TextFormatFlags.HorizontalCenter
            If mvarTextAlignment = StringAlignment.Far Then formato = formato Or TextFormatFlags.Right
            Dim texto As String = If(mvarSymbol = "", Text, mvarSymbol & " " & Text)
            TextRenderer.DrawText(e.Graphics, texto, Font, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText), formato)
        End Sub
    End Class

    ''' <summary>Elemento de una barra (pestañas, botones de la caja de control).</summary>
    Public Class BaseItem
        Inherits Component
        Public Property Name As String = ""
        Public ReadOnly Property SubItems As New List(Of BaseItem)
    End Class

    Public Class SuperTabControlBox
        Inherits BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
    End Class

    ''' <summary>Pestaña de un SuperTabControl; AttachedControl es el panel que muestra.</summary>
    Public Class SuperTabItem
        Inherits BaseItem
        Private mvarText As String = ""
        Public Property AttachedControl As Control
        Public Property GlobalItem As Boolean

        Public Property Text As String
            Get
                Return mvarText
            End Get
            Set(ByVal value As String)
                mvarText = value
                If AttachedControl IsNot Nothing AndAlso AttachedControl.Parent IsNot Nothing Then AttachedControl.Parent.Invalidate()
            End Set
        End Property
    End Class

    ''' <summary>Página de un SuperTabControl.</summary>
    Public Class SuperTabControlPanel
        Inherits Panel
        Public Property TabItem As SuperTabItem
    End Class

    ''' <summary>
    ''' Control de pestañas: dibuja la tira de pestañas arriba y muestra solo el panel de la pestaña
    ''' seleccionada; un clic en una pestaña la selecciona.
    ''' </summary>
    Public Class SuperTabControl
        Inherits Control
        Implements ISupportInitialize
        Private Const ALTO_PESTAÑAS As Integer = 25
        Private mvarSeleccionada As Integer

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property Tabs As New List(Of BaseItem)
        ''' <summary>
        ''' In this stub, the close and menu boxes of ControlBox are never drawn and never react to
        ''' clicks. DotNetBar's SuperTabControl can show them on its tab strip.
        ''' </summary>
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        ''' <summary>
        ''' ReorderTabsEnabled, TabStripColor and TabStyle are only stored here: tabs cannot be
        ''' dragged, and OnPaint always draws the strip in fixed system colours. In DotNetBar, these
        ''' settings change how the strip behaves and looks.
        ''' </summary>
        Public Property ReorderTabsEnabled As Boolean
        Public Property TabFont As Font
        Public Property SelectedTabFont As Font
        Public Property TabStripColor As Rendering.SuperTabColorTable
        Public Property TabStyle As eSuperTabStyle

        Public Property SelectedTabIndex As Integer
            Get
                Return mvarSeleccionada
            End Get
            Set(ByVal value As Integer)
                mvarSeleccionada = value
                MostrarPanelSeleccionado()
                Invalidate()
            End Set
        End Property

        ' Los paneles (Dock = Fill) ocupan lo que queda bajo la tira de pestañas
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Return New Rectangle(0, ALTO_PESTAÑAS, ClientSize.Width, Math.Max(0, ClientSize.Height - ALTO_PESTAÑAS))
            End Get
        End Property

        Private Sub MostrarPanelSeleccionado()
            Dim seleccionada As SuperTabItem = Nothing
            If mvarSeleccionada >= 0 AndAlso mvarSeleccionada < Tabs.Count Then seleccionada = TryCast(Tabs(mvarSeleccionada), SuperTabItem)
            For Each control As Control In Controls
                Dim panel As SuperTabControlPanel = TryCast(control, SuperTabControlPanel)
                If panel IsNot Nothing Then panel.Visible = seleccionada IsNot Nothing AndAlso (panel.TabItem Is seleccionada OrElse seleccionada.AttachedControl Is panel)
            Next
        End Sub

        Private Function RectangulosPestañas() As List(Of Rectangle)
            Dim lista As New List(Of Rectangle)
            Dim x As Integer = 2
            For i As Integer = 0 To Tabs.Count - 1
                Dim ancho As Integer = TextRenderer.MeasureText(CType(Tabs(i), SuperTabItem).Text, FuentePestaña(i)).Width + 16
                lista.Add(New Rectangle(x, 2, ancho, ALTO_PESTAÑAS - 3))
                x += ancho + 1
            Next
            Return lista
        End Function

        Private Function FuentePestaña(ByVal indice As Integer) As Font
            If indice = mvarSeleccionada AndAlso SelectedTabFont IsNot Nothing Then Return SelectedTabFont
            Return If(TabFont, Font)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim pestañas As List(Of Rectangle) = RectangulosPestañas()
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, ALTO_PESTAÑAS - 1, Width, ALTO_PESTAÑAS - 1)
            For i As Integer = 0 To pestañas.Count - 1
                e.Graphics.FillRectangle(If(i = mvarSeleccionada, SystemBrushes.Window, SystemBrushes.ControlLight), pestañas(i))
                e.Graphics.DrawRectangle(SystemPens.ControlDark, pestañas(i))
                TextRenderer.DrawText(e.Graphics, CType(Tabs(i), SuperTabItem).Text, FuentePestaña(i), pestañas(i), ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Dim pestañas As List(Of Rectangle) = RectangulosPestañas()
            For i As Integer = 0 To pestañas.Count - 1
                If pestañas(i).Contains(e.Location) Then SelectedTabIndex = i
            Next
        End Sub

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            MostrarPanelSeleccionado()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            MostrarPanelSeleccionado()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            MostrarPanelSeleccionado()
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Rendering

    Public Class SuperTabColorTable
        Public Property Background As SuperTabLinearGradientColorTable
    End Class

    Public Class SuperTabLinearGradientColorTable
        Public Property AdaptiveGradient As Boolean?
    End Class

End Namespace
