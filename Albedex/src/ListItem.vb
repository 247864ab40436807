' Pairs a display string with an integer ID. Both can be set through the constructor or changed
' later through the properties.
Option Explicit On 
Public Class ListItem
    Private mValue As String
    Private mID As Integer

    Public Sub New(ByVal strValue As String, ByVal intID As Integer)
        mValue = strValue
        mID = intID
    End Sub

    Public Sub New()
        mValue = ""
        mID = 0
    End Sub

    Public Property ID() As Integer
        Get
            Return mID
        End Get
        Set(ByVal Value As Integer)
            mID = Value
        End Set
    End Property

    Public Property Value() As String
        Get
            Return mValue
        End Get
        Set(ByVal Value As String)
            mValue = Value
        End Set
    End Property

    ''' <summary>
    ''' List controls call ToString to draw an item, so they show only the text while the ID stays
    ''' on the object.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return mValue
    End Function
End Class
