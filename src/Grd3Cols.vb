''' <summary>
''' Grd3Cols stores three Single values passed to its constructor, each kept in a private field and
''' read or replaced through its own property with no checks or conversion, while NoOp declares no
''' members at all.
''' </summary>
Public Class NoOp

End Class


''' <summary>
''' Holds one grid row as three Single values.
''' </summary>
Public Class Grd3Cols

    Private col1x As Single
    Private col2x As Single
    Private col3x As Single

    ''' <summary>
    ''' The arguments fill the fields in order, so FirstColumn returns col1 until it is set again.
    ''' </summary>
    Sub New(ByVal col1 As Single, ByVal col2 As Single, ByVal col3 As Single)
        col1x = col1
        col2x = col2
        col3x = col3
    End Sub


    Public Property FirstColumn() As Single
        Get
            Return col1x

        End Get
        Set(ByVal Value As Single)
            col1x = Value
        End Set
    End Property


    Public Property SecondColumn() As Single
        Get
            Return col2x

        End Get
        Set(ByVal Value As Single)
            col2x = Value
        End Set
    End Property


    Public Property ThirdColumn() As Single
        Get
            Return col3x

        End Get
        Set(ByVal Value As Single)
            col3x = Value
        End Set
    End Property

End Class
