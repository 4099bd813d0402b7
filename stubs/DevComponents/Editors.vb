' Stand-in for DevComponents DotNetBar: namespace DevComponents.Editors (IntegerInput, DoubleInput,
' IpAddressInput), written from what WELDETOR calls, on top of NumericUpDown and TextBox.
Namespace DevComponents.Editors

    ''' <summary>Ajustes de un botón de un editor; guardan su valor.</summary>
    Public Class InputButtonSettings
        Public Property Visible As Boolean
        Public Property Shortcut As DevComponents.DotNetBar.eShortcut
    End Class

    ''' <summary>
    ''' Base de IntegerInput y DoubleInput: un NumericUpDown cuyas flechas (y teclas arriba/abajo) solo
    ''' cambian el valor con ShowUpDown, y cuyo valor asignado se ajusta a los límites.
    ''' </summary>
    Public MustInherit Class NumericInputBase
        Inherits NumericUpDown
        Private mvarShowUpDown As Boolean = True

        Public Sub New()
            BackgroundStyle = New DevComponents.DotNetBar.ElementStyle(Me)
            ShowUpDown = False
        End Sub

        Public ReadOnly Property BackgroundStyle As DevComponents.DotNetBar.ElementStyle
        Public ReadOnly Property ButtonFreeText As New InputButtonSettings

        Public Property ShowUpDown As Boolean
            Get
                Return mvarShowUpDown
            End Get
            Set(ByVal value As Boolean)
                mvarShowUpDown = value
                InterceptArrowKeys = value
                For Each hijo As Control In Controls
                    If Not TypeOf hijo Is TextBox Then hijo.Visible = value
                Next
            End Set
        End Property

        Public Overrides Sub UpButton()
            If mvarShowUpDown Then MyBase.UpButton()
        End Sub

        Public Overrides Sub DownButton()
            If mvarShowUpDown Then MyBase.DownButton()
        End Sub

        Protected Function Ajustar(ByVal valor As Decimal) As Decimal
            Return Math.Min(Math.Max(valor, Minimum), Maximum)
        End Function
    End Class

    Public Class IntegerInput
        Inherits NumericInputBase

        Public Sub New()
            Minimum = Integer.MinValue
            Maximum = Integer.MaxValue
        End Sub

        Public Shadows Property Value As Integer
            Get
                Return CInt(MyBase.Value)
            End Get
            Set(ByVal value As Integer)
                MyBase.Value = Ajustar(value)
            End Set
        End Property

        Public Property MinValue As Integer
            Get
                Return CInt(Minimum)
            End Get
            Set(ByVal value As Integer)
                Minimum = value
            End Set
        End Property

        Public Property MaxValue As Integer
            Get
                Return CInt(Maximum)
            End Get
            Set(ByVal value As Integer)
                Maximum = value
            End Set
        End Property
    End Class

    Public Class DoubleInput
        Inherits NumericInputBase

        Public Sub New()
            Minimum = Decimal.MinValue
            Maximum = Decimal.MaxValue
            DecimalPlaces = 2
        End Sub

        Public Shadows Property Value As Double
            Get
                Return CDbl(MyBase.Value)
            End Get
            Set(ByVal value As Double)
                MyBase.Value = Ajustar(CDec(value))
            End Set
        End Property

        Public Property MinValue As Double
            Get
                Return CDbl(Minimum)
            End Get
            Set(ByVal value As Double)
                Minimum = CDec(value)
            End Set
        End Property

        Public Property MaxValue As Double
            Get
                Return CDbl(Maximum)
            End Get
            Set(ByVal value As Double)
                Maximum = CDec(value)
            End Set
        End Property
    End Class

    ''' <summary>Entrada de una dirección IP; Value es el mismo texto de la caja.</summary>
    Public Class IpAddressInput
        Inherits TextBox
        Implements ISupportInitialize

        Public Sub New()
            BackgroundStyle = New DevComponents.DotNetBar.ElementStyle(Me)
        End Sub

        Public ReadOnly Property BackgroundStyle As DevComponents.DotNetBar.ElementStyle
        ''' <summary>
        ''' ButtonClear and ButtonFreeText only hold their settings in this stub: no button appears
        ''' and the Shortcut key does nothing. DotNetBar's editors show these buttons when Visible
        ''' is set.
        ''' </summary>
        Public ReadOnly Property ButtonClear As New InputButtonSettings
        Public ReadOnly Property ButtonFreeText As New InputButtonSettings
        Public Property AutoOverwrite As Boolean
        Public Property Style As DevComponents.DotNetBar.eDotNetBarStyle

        ''' <summary>
        ''' Value is just the box text, so any typed text is accepted. DotNetBar's IpAddressInput,
        ''' by contrast, edits the address as four numeric parts.
        ''' </summary>
        Public Property Value As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
