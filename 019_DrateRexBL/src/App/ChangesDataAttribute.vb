Option Explicit On
Option Strict On

Namespace App
    ''' <summary>
    ''' Attribute carrying a Boolean value that is fixed when it is applied.
    ''' </summary>
    Public Class ChangesDataAttribute
        Inherits Attribute
        ''' <summary>
        ''' The False initializer is always overwritten, since the only constructor sets the field.
        ''' </summary>
        Private _bChangesData As Boolean = False

        ' Readonly property ChangesData:  Returns ChangesData value set in constructor
        Public ReadOnly Property ChangesData() As Boolean
            Get
                Return _bChangesData
            End Get
        End Property

        ' Instantiate a new ChangesDataAttribute object.
        Public Sub New(ByVal ChangesData As Boolean)
            _bChangesData = ChangesData
        End Sub

    End Class

End Namespace
