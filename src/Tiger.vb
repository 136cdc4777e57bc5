''' <summary>
''' Keeps an integer level that starts at zero and can be read or written.
''' </summary>
Public Class Tiger

    Private xLevel As Integer

    Public Property Level As Integer
        Get
            Return xLevel
        End Get
        Set(value As Integer)
            ' Any integer is stored as given, including negative values.
            xLevel = value

        End Set
    End Property

    Public Sub New()

        InitializeComponent()
        Level = 0

    End Sub

End Class
