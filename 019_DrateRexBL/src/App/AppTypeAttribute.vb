Option Explicit On
Option Strict On

Namespace App
    ''' <summary>
    ''' Attribute carrying an AppTypes value that is fixed when it is applied.
    ''' </summary>
    Public Class AppTypeAttribute
        Inherits Attribute
        ''' <summary>
        ''' The SharedApp initializer is always overwritten, since the only constructor sets the
        ''' field.
        ''' </summary>
        Private _nAppType As AppTypes = AppTypes.SharedApp

        ' Readonly property AppType:  Returns AppType value set in constructor
        Public ReadOnly Property AppType() As AppTypes
            Get
                Return _nAppType
            End Get
        End Property

        ' Instantiate a new AppTypeAttribute object.
        Public Sub New(ByVal AppType As AppTypes)
            _nAppType = AppType
        End Sub

    End Class

End Namespace
