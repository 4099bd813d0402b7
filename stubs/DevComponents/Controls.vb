' Stand-in for DevComponents DotNetBar: namespace DevComponents.DotNetBar.Controls (TextBoxX, ComboBoxEx,
' CheckBoxX, GroupPanel, Line, MaskedTextBoxAdv, ProgressBarX, TokenEditor, EditToken), written from what
' WELDETOR calls, on top of the plain Windows Forms controls.
Namespace DevComponents.DotNetBar.Controls

    ''' <summary>Caja de texto que escribe WatermarkText en gris mientras está vacía y sin foco.</summary>
    Public Class TextBoxX
        Inherits TextBox
        Private Const WM_PAINT As Integer = &HF
        Private mvarWatermarkText As String = ""

        Public Sub New()
            ' Border is created but never read, so this stub keeps the plain TextBox border,
            ' whereas DotNetBar's TextBoxX draws its border from the Border style.
            Border = New ElementStyle(Me)
        End Sub

        Public ReadOnly Property Border As ElementStyle
        ''' <summary>
        ''' FocusHighlightEnabled and PreventEnterBeep are only stored here. This stub neither
        ''' changes the back colour on focus nor suppresses the beep on Enter, as DotNetBar's
        ''' TextBoxX does when these are set.
        ''' </summary>
        Public Property FocusHighlightEnabled As Boolean
        Public Property PreventEnterBeep As Boolean

        Public Property WatermarkText As String
            Get
                Return mvarWatermarkText
            End Get
            Set(ByVal value As String)
                mvarWatermarkText = If(value, "")
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            If m.Msg = WM_PAINT AndAlso TextLength = 0 AndAlso Not Focused AndAlso mvarWatermarkText <> "" Then
                Using g As Graphics = CreateGraphics()
                    TextRenderer.DrawText(g, mvarWatermarkText, Font, ClientRectangle, SystemColors.GrayText, TextFormatFlags.Left Or TextFormatFlags.WordBreak)
                End Using
            End If
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub
    End Class

    ''' <summary>Lista desplegable; con DrawMode OwnerDrawFixed dibuja ella misma el texto de cada elemento.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), If(e.Font, Font), e.Bounds, e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class CheckBoxX
        Inherits CheckBox
        Public Sub New()
            BackgroundStyle = New ElementStyle(Me)
        End Sub
        Public ReadOnly Property BackgroundStyle As ElementStyle
        ''' <summary>
        ''' EnableMarkup is only stored, and the plain CheckBox draws Text as it is, so markup tags
        ''' appear literally. In DotNetBar, EnableMarkup makes the text markup render.
        ''' </summary>
        Public Property EnableMarkup As Boolean = True
        Public Property FocusCuesEnabled As Boolean = True
        Public Property Style As eDotNetBarStyle

        Protected Overrides ReadOnly Property ShowFocusCues As Boolean
            Get
                Return FocusCuesEnabled AndAlso MyBase.ShowFocusCues
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Panel con marco y título (Text) arriba. Las posiciones que da el diseñador a los controles hijos
    ''' cuentan desde debajo del título, así que al crearse el panel se bajan una vez esa altura.
    ''' </summary>
    Public Class GroupPanel
        Inherits Panel
        Private Const ALTO_TITULO As Integer = 18
        Private mvarHijosColocados As Boolean

        Public Sub New()
            Style = New ElementStyle(Me)
            StyleMouseDown = New ElementStyle(Me)
            StyleMouseOver = New ElementStyle(Me)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property Style As ElementStyle
        Public ReadOnly Property StyleMouseDown As ElementStyle
        Public ReadOnly Property StyleMouseOver As ElementStyle
        ''' <summary>
        ''' CanvasColor, ColorSchemeStyle and DisabledBackColor, like StyleMouseDown and
        ''' StyleMouseOver, are only stored. Painting here uses fixed system colours and reads only
        ''' Style.TextAlignment, whereas DotNetBar's GroupPanel paints from these settings.
        ''' </summary>
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If mvarHijosColocados Then Exit Sub
            mvarHijosColocados = True
            For Each hijo As Control In Controls
                hijo.Top += ALTO_TITULO
            Next
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim titulo As New Rectangle(1, 1, Width - 2, ALTO_TITULO)
            e.Graphics.FillRectangle(SystemBrushes.ControlLight, titulo)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            Dim formato As TextFormatFlags = TextFormatFlags.VerticalCenter
            If Style.TextAlignment = eStyleTextAlignment.Center Then formato = formato Or TextFormatFlags.HorizontalCenter
            If Style.TextAlignment = eStyleTextAlignment.Far Then formato = formato Or TextFormatFlags.Right
            TextRenderer.DrawText(e.Graphics, Text, Font, titulo, ForeColor, formato)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub
    End Class

    ''' <summary>Línea de separación de grosor Thickness y color ForeColor.</summary>
    Public Class Line
        Inherits Control
        Private mvarThickness As Integer = 1

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.Transparent
        End Sub

        Public Property Thickness As Integer
            Get
                Return mvarThickness
            End Get
            Set(ByVal value As Integer)
                mvarThickness = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using lapiz As New Pen(ForeColor, mvarThickness)
                If Width >= Height Then
                    e.Graphics.DrawLine(lapiz, 0, Height \ 2, Width, Height \ 2)
                Else
                    e.Graphics.DrawLine(lapiz, Width \ 2, 0, Width \ 2, Height)
                End If
            End Using
        End Sub
    End Class

    Public Class MaskedTextBoxAdv
        Inherits MaskedTextBox
        Public Sub New()
            BackgroundStyle = New ElementStyle(Me)
        End Sub
        Public ReadOnly Property BackgroundStyle As ElementStyle
        ''' <summary>
        ''' The ButtonClear settings are never read in this stub, so no clear button ever appears,
        ''' whereas DotNetBar's MaskedTextBoxAdv shows one that clears the text when it is made
        ''' visible.
        ''' </summary>
        Public ReadOnly Property ButtonClear As New Editors.InputButtonSettings
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>Barra de progreso que dibuja ella misma la barra (Value) y su Text encima.</summary>
    Public Class ProgressBarX
        Inherits ProgressBar

        Public Sub New()
            BackgroundStyle = New ElementStyle(Me)
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public ReadOnly Property BackgroundStyle As ElementStyle
        Public Shadows Property Style As eDotNetBarStyle
        Public Property TextVisible As Boolean

        Public Shadows Property Value As Integer
            Get
                Return MyBase.Value
            End Get
            Set(ByVal value As Integer)
                MyBase.Value = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.FillRectangle(SystemBrushes.Window, ClientRectangle)
            Dim ancho As Integer = 0
            If Maximum > Minimum Then ancho = CInt((Width - 2) * CDbl(MyBase.Value - Minimum) / (Maximum - Minimum))
            e.Graphics.FillRectangle(SystemBrushes.Highlight, 1, 1, ancho, Height - 2)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            If TextVisible Then TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    ''' <summary>Elemento de un TokenEditor: Value es el dato, Text lo que se ve.</summary>
    Public Class EditToken
        Public Sub New(ByVal value As String, ByVal text As String)
            Me.Value = value
            Me.Text = text
        End Sub
        Public Property Value As String
        Public Property Text As String
    End Class

    ''' <summary>Lista de tokens que repinta su TokenEditor cada vez que cambia.</summary>
    Public Class TokenCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditToken)
        Private ReadOnly mvarDueño As Control

        Friend Sub New(ByVal dueño As Control)
            mvarDueño = dueño
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As EditToken)
            MyBase.InsertItem(index, item)
            mvarDueño.Invalidate()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As EditToken)
            MyBase.SetItem(index, item)
            mvarDueño.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            mvarDueño.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            mvarDueño.Invalidate()
        End Sub
    End Class

    ''' <summary>
    ''' Selector de tokens. Tokens son los que se pueden elegir y SelectedTokens los elegidos, que se dibujan
    ''' como etiquetas. Un clic en una etiqueta la quita; un clic en el resto del control (o Abajo) despliega
    ''' la lista de Tokens para marcar o desmarcar. También se puede escribir el texto de un token y cerrarlo
    ''' con uno de los Separators o con Intro; Retroceso con nada escrito quita el último elegido.
    ''' </summary>
    Public Class TokenEditor
        Inherits Control
        Private ReadOnly mvarLista As New ContextMenuStrip
        Private ReadOnly mvarZonas As New List(Of Rectangle)
        Private mvarEscrito As String = ""

        Public Sub New()
            BackgroundStyle = New ElementStyle(Me)
            Tokens = New TokenCollection(Me)
            SelectedTokens = New TokenCollection(Me)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            BackColor = SystemColors.Window
            TabStop = True
        End Sub

        Public ReadOnly Property BackgroundStyle As ElementStyle
        Public ReadOnly Property Tokens As TokenCollection
        Public ReadOnly Property SelectedTokens As TokenCollection
        Public ReadOnly Property Separators As New List(Of String)
        Public Property DropDownButtonVisible As Boolean

        Private ReadOnly Property ZonaBoton As Rectangle
            Get
                Return New Rectangle(Width - 18, 1, 17, Height - 2)
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            mvarZonas.Clear()
            Dim x As Integer = 3
            For Each token As EditToken In SelectedTokens
                Dim zona As New Rectangle(x, 3, TextRenderer.MeasureText(token.Text, Font).Width + 6, Height - 7)
                e.Graphics.FillRectangle(SystemBrushes.ControlLight, zona)
                e.Graphics.DrawRectangle(SystemPens.ControlDark, zona)
                TextRenderer.DrawText(e.Graphics, token.Text, Font, zona, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                mvarZonas.Add(zona)
                x += zona.Width + 3
            Next
            TextRenderer.DrawText(e.Graphics, mvarEscrito & If(Focused, "|", ""), Font, New Rectangle(x, 0, Math.Max(0, Width - x), Height), ForeColor, TextFormatFlags.VerticalCenter)
            If DropDownButtonVisible Then ControlPaint.DrawComboButton(e.Graphics, ZonaBoton, ButtonState.Normal)
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, If(Focused, SystemColors.Highlight, SystemColors.ControlDark), ButtonBorderStyle.Solid)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            For i As Integer = 0 To mvarZonas.Count - 1
                If mvarZonas(i).Contains(e.Location) AndAlso i < SelectedTokens.Count Then
                    SelectedTokens.RemoveAt(i)
                    Exit Sub
                End If
            Next
            MostrarLista()
        End Sub

        Private Sub MostrarLista()
            mvarLista.Items.Clear()
            For Each token As EditToken In Tokens
                Dim elemento As New ToolStripMenuItem(token.Text)
                elemento.Checked = SelectedTokens.Contains(token)
                elemento.Tag = token
                AddHandler elemento.Click, AddressOf ElementoLista_Click
                mvarLista.Items.Add(elemento)
            Next
            If mvarLista.Items.Count > 0 Then mvarLista.Show(Me, New Point(0, Height))
        End Sub

        Private Sub ElementoLista_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim token As EditToken = CType(CType(sender, ToolStripMenuItem).Tag, EditToken)
            If SelectedTokens.Contains(token) Then
                SelectedTokens.Remove(token)
            Else
                SelectedTokens.Add(token)
            End If
        End Sub

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Return keyData = Keys.Down OrElse keyData = Keys.Back OrElse MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Down Then MostrarLista()
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.KeyChar = ChrW(Keys.Back) Then
                If mvarEscrito <> "" Then
                    mvarEscrito = mvarEscrito.Substring(0, mvarEscrito.Length - 1)
                ElseIf SelectedTokens.Count > 0 Then
                    SelectedTokens.RemoveAt(SelectedTokens.Count - 1)
                End If
            ElseIf e.KeyChar = ChrW(Keys.Enter) OrElse Separators.Contains(e.KeyChar.ToString) Then
                ' El texto escrito elige el primer token cuyo Text o Value coincide
                For Each token As EditToken In Tokens
                    If String.Equals(token.Text, mvarEscrito.Trim, StringComparison.CurrentCultureIgnoreCase) OrElse String.Equals(token.Value, mvarEscrito.Trim, StringComparison.CurrentCultureIgnoreCase) Then
                        If Not SelectedTokens.Contains(token) Then SelectedTokens.Add(token)
                        Exit For
                    End If
                Next
                mvarEscrito = ""
            ElseIf Not Char.IsControl(e.KeyChar) Then
                mvarEscrito &= e.KeyChar
            End If
            Invalidate()
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then mvarLista.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
