' Stand-in for DevComponents DotNetBar: namespace DevComponents.DotNetBar.Validator (SuperValidator, its
' validators and Highlighter), written from what WELDETOR calls, on top of the Validating event and ErrorProvider.
Namespace DevComponents.DotNetBar.Validator

    ''' <summary>
    ''' Only None and Red exist here, while DotNetBar's enum also has other colours such as Blue,
    ''' Green, Orange and Custom; Highlighter.MarcarError turns the member's name into a colour with
    ''' Color.FromName.
    ''' </summary>
    Public Enum eHighlightColor
        None
        Red
    End Enum

    ''' <summary>
    ''' With Manual the validators in this stub never run, because only the Validating handler calls
    ''' them and the stub has no Validate method; in DotNetBar, Manual validation happens when
    ''' SuperValidator.Validate is called.
    ''' </summary>
    Public Enum eValidationType
        Manual
        ValidatingEventPerControl
    End Enum

    Public Class ValidateValueEventArgs
        Inherits EventArgs
        Public Sub New(ByVal control As Control)
            ControlToValidate = control
        End Sub
        Public ReadOnly Property ControlToValidate As Control
        Public Property IsValid As Boolean = True
    End Class

    ''' <summary>Base de los validadores: el mensaje y el color con que se marca el control que no pasa.</summary>
    Public MustInherit Class ValidatorBase
        Inherits Component
        Public Property ErrorMessage As String = ""
        Public Property HighlightColor As eHighlightColor
        Friend MustOverride Function Validar(ByVal control As Control, ByVal validador As SuperValidator) As Boolean
    End Class

    ''' <summary>Pasa si el texto del control no está vacío.</summary>
    Public Class RequiredFieldValidator
        Inherits ValidatorBase
        Public Sub New()
        End Sub
        Public Sub New(ByVal errorMessage As String)
            Me.ErrorMessage = errorMessage
        End Sub
        Friend Overrides Function Validar(ByVal control As Control, ByVal validador As SuperValidator) As Boolean
            Return control.Text.Trim <> ""
        End Function
    End Class

    ''' <summary>Pasa si el texto del control cumple ValidationExpression (sin expresión, pasa siempre).</summary>
    Public Class RegularExpressionValidator
        Inherits ValidatorBase
        Public Property ValidationExpression As String
        Friend Overrides Function Validar(ByVal control As Control, ByVal validador As SuperValidator) As Boolean
            If String.IsNullOrEmpty(ValidationExpression) Then Return True
            Return System.Text.RegularExpressions.Regex.IsMatch(control.Text, ValidationExpression)
        End Function
    End Class

    ''' <summary>Lo decide quien atienda el evento CustomValidatorValidateValue del SuperValidator.</summary>
    Public Class CustomValidator
        Inherits ValidatorBase
        Friend Overrides Function Validar(ByVal control As Control, ByVal validador As SuperValidator) As Boolean
            Dim argumentos As New ValidateValueEventArgs(control)
            validador.LanzarCustomValidatorValidateValue(Me, argumentos)
            Return argumentos.IsValid
        End Function
    End Class

    ''' <summary>
    ''' Hasta tres validadores por control (SetValidator1..3). Con ValidatingEventPerControl, cuando el control
    ''' se valida se pasan en orden; el primero que falla pone su ErrorMessage en el ErrorProvider, marca el
    ''' control en el Highlighter y, con CancelValidatingOnControl, retiene el foco.
    ''' </summary>
    Public Class SuperValidator
        Inherits Component
        Private ReadOnly mvarValidadores As New Dictionary(Of Control, ValidatorBase())

        Public Property ContainerControl As Object
        Public Property ErrorProvider As ErrorProvider
        Public Property Highlighter As Highlighter
        Public Property ValidationType As eValidationType
        Public Property CancelValidatingOnControl As Boolean = True
        Public Event CustomValidatorValidateValue As EventHandler(Of ValidateValueEventArgs)

        Public Sub SetValidator1(ByVal control As Control, ByVal validator As ValidatorBase)
            AsignarValidador(control, 0, validator)
        End Sub

        ''' <summary>
        ''' DotNetBar also has SetValidator2, but this stub does not, so slot 1 of each control's
        ''' three-slot array is only ever empty and the loop skips it.
        ''' </summary>
        Public Sub SetValidator3(ByVal control As Control, ByVal validator As ValidatorBase)
            AsignarValidador(control, 2, validator)
        End Sub

        Private Sub AsignarValidador(ByVal control As Control, ByVal posicion As Integer, ByVal validador As ValidatorBase)
            If Not mvarValidadores.ContainsKey(control) Then
                mvarValidadores.Add(control, New ValidatorBase(2) {})
                AddHandler control.Validating, AddressOf Control_Validating
            End If
            mvarValidadores(control)(posicion) = validador
        End Sub

        Private Sub Control_Validating(ByVal sender As Object, ByVal e As CancelEventArgs)
            If ValidationType <> eValidationType.ValidatingEventPerControl Then Exit Sub
            Dim control As Control = CType(sender, Control)
            Dim fallido As ValidatorBase = Nothing
            For Each validador As ValidatorBase In mvarValidadores(control)
                If validador IsNot Nothing AndAlso Not validador.Validar(control, Me) Then
                    fallido = validador
                    Exit For
                End If
            Next
            If ErrorProvider IsNot Nothing Then ErrorProvider.SetError(control, If(fallido Is Nothing, "", fallido.ErrorMessage))
            If Highlighter IsNot Nothing Then Highlighter.MarcarError(control, If(fallido Is Nothing, eHighlightColor.None, fallido.HighlightColor))
            If fallido IsNot Nothing AndAlso CancelValidatingOnControl Then e.Cancel = True
        End Sub

        Friend Sub LanzarCustomValidatorValidateValue(ByVal validador As CustomValidator, ByVal e As ValidateValueEventArgs)
            RaiseEvent CustomValidatorValidateValue(validador, e)
        End Sub
    End Class

    ''' <summary>
    ''' Dibuja un marco alrededor de los controles: del color de resaltado del sistema mientras tiene el foco
    ''' (SetHighlightOnFocus) y del color del validador mientras no pasa la validación.
    ''' </summary>
    Public Class Highlighter
        Inherits Component
        Private ReadOnly mvarErrores As New Dictionary(Of Control, Color)
        Private ReadOnly mvarPadres As New List(Of Control)
        Private mvarConFoco As Control

        Public Property ContainerControl As Object

        Public Sub SetHighlightOnFocus(ByVal control As Control, ByVal resaltar As Boolean)
            RemoveHandler control.Enter, AddressOf Control_Enter
            RemoveHandler control.Leave, AddressOf Control_Leave
            If resaltar Then
                AddHandler control.Enter, AddressOf Control_Enter
                AddHandler control.Leave, AddressOf Control_Leave
            End If
        End Sub

        Private Sub Control_Enter(ByVal sender As Object, ByVal e As EventArgs)
            mvarConFoco = CType(sender, Control)
            Repintar(mvarConFoco)
        End Sub

        Private Sub Control_Leave(ByVal sender As Object, ByVal e As EventArgs)
            If mvarConFoco Is sender Then mvarConFoco = Nothing
            Repintar(CType(sender, Control))
        End Sub

        Friend Sub MarcarError(ByVal control As Control, ByVal resaltado As eHighlightColor)
            mvarErrores.Remove(control)
            If resaltado <> eHighlightColor.None Then mvarErrores.Add(control, Color.FromName(resaltado.ToString))
            Repintar(control)
        End Sub

        Private Sub Repintar(ByVal control As Control)
            Dim padre As Control = control.Parent
            If padre Is Nothing Then Exit Sub
            If Not mvarPadres.Contains(padre) Then
                mvarPadres.Add(padre)
                AddHandler padre.Paint, AddressOf Padre_Paint
            End If
            padre.Invalidate(Rectangle.Inflate(control.Bounds, 3, 3))
        End Sub

        Private Sub Padre_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
            For Each hijo As Control In CType(sender, Control).Controls
                Dim colorMarco As Color = Color.Empty
                If hijo Is mvarConFoco Then colorMarco = SystemColors.Highlight
                If mvarErrores.ContainsKey(hijo) Then colorMarco = mvarErrores(hijo)
                If hijo.Visible AndAlso Not colorMarco.IsEmpty Then
                    Using lapiz As New Pen(colorMarco, 2)
                        e.Graphics.DrawRectangle(lapiz, Rectangle.Inflate(hijo.Bounds, 2, 2))
                    End Using
                End If
            Next
        End Sub
    End Class

End Namespace
