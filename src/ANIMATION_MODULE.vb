''' <summary>
''' Holds one image together with left, top, width and height values, each exposed through a plain
''' property with no checks, conversion or change notification. The four layout values are kept as
''' strings rather than integers, so any caller must convert them before applying them to a
''' control's integer position and size properties. Each value starts unset until assigned.
''' </summary>
Public Class ANIMATION_MODULE
    Private xImg As Image
    Public Property Image() As Image
        Get
            Return xImg
        End Get
        Set(ByVal value As Image)
            xImg = value
        End Set
    End Property
    Private xLeft As String
    Public Property Left() As String
        Get
            Return xLeft
        End Get
        Set(ByVal value As String)
            xLeft = value
        End Set
    End Property
    Private xTop As String
    Public Property Top() As String
        Get
            Return xTop
        End Get
        Set(ByVal value As String)
            xTop = value
        End Set
    End Property

    Private xWidth As String
    Public Property Width() As String
        Get
            Return xWidth
        End Get
        Set(ByVal value As String)
            xWidth = value
        End Set
    End Property
    Private xHeight As String
    Public Property Height() As String
        Get
            Return xHeight
        End Get
        Set(ByVal value As String)
            xHeight = value
        End Set
    End Property
End Class
