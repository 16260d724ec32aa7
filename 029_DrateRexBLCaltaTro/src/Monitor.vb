' Holds one agency's monitoring state. The constructor loads that agency's session list through
' Sessions and then its criteria lists. Setting SessionKey builds a Session for that key from its
' header row. The current session and the criteria lists are Shared fields that the nested Session
' and Sessions classes read directly, so each new Monitor or key change replaces them for every
' instance. NeedsSaved is true when either the list or the current session has unsaved edits, and
' setting it writes both.
Partial Public Class Monitor
    Inherits DrateRex.BL.WelleFen.Base

#Region " Properties"
    Friend Shared _CurrentSession As Session
    Private _Sessions As Sessions
    Private _CurrentSessionKey As Integer
    Friend _AgencyKey As Integer
    Friend Shared _Criteria As CriteriaValueLists
#Region "Public Properties"
    Public Property SessionKey() As Integer
        Get
            Return _CurrentSessionKey
        End Get
        Set(ByVal Value As Integer)
            _CurrentSessionKey = Value
            _CurrentSession = New Session(Value, _Sessions.GetSession(Value))
        End Set
    End Property
    Public ReadOnly Property CurrentSession() As Session
        Get
            Return _CurrentSession
        End Get
    End Property
    Public ReadOnly Property AgencySessions() As Sessions
        Get
            Return _Sessions
        End Get
    End Property
    Public Overloads Property NeedsSaved() As Boolean
        Get
            If (Not _Sessions Is Nothing AndAlso _Sessions.NeedsSaved) Then
                Return True
            ElseIf (Not _CurrentSession Is Nothing AndAlso _CurrentSession.NeedsSaved = True) Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            If (Not _Sessions Is Nothing) Then _Sessions.NeedsSaved = Value
            If (Not _CurrentSession Is Nothing) Then _CurrentSession.NeedsSaved = Value
        End Set
    End Property
#End Region
#End Region

#Region " Constructor"
    Sub New(ByVal AgencyKey As Integer)
        _AgencyKey = AgencyKey
        _Sessions = New Sessions(_AgencyKey)
        _Criteria = New CriteriaValueLists(_AgencyKey)
    End Sub
#End Region
End Class
