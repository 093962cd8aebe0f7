''' <summary>
''' Two plain record types each keep an id that is fixed when the object is built, plus a date, a
''' Double amount and a remark that callers set afterwards; cOutObject also stores an owner string.
''' </summary>
Public Class cMoneyObject
#Region " Private Variables "
    Private m_MoneyId As Int64
    Private m_MoneyDate As Date
    Private m_MoneyAmount As Double
    Private m_MoneyRemark As String
#End Region
#Region " Constructors "
    ''' <summary>
    ''' The id is assigned only here and exposed read-only, so it cannot change afterwards; the
    ''' date, amount and remark keep their type defaults until set.
    ''' </summary>
    Public Sub New(ByVal whichId As Int64)
        m_MoneyId = whichId
    End Sub
#End Region
#Region " Public Properties "
    Public ReadOnly Property MoneyId() As Int64
        Get
            Return m_MoneyId
        End Get
    End Property
    Public Property MoneyDate() As Date
        Get
            Return m_MoneyDate
        End Get
        Set(ByVal value As Date)
            m_MoneyDate = value
        End Set
    End Property
    ''' <summary>
    ''' The amount is stored as given, with no sign or range check, and as a Double it may not hold
    ''' decimals such as 0.1 exactly.
    ''' </summary>
    Public Property MoneyAmount() As Double
        Get
            Return m_MoneyAmount
        End Get
        Set(ByVal value As Double)
            m_MoneyAmount = value
        End Set
    End Property
    Public Property MoneyRemark() As String
        Get
            Return m_MoneyRemark
        End Get
        Set(ByVal value As String)
            m_MoneyRemark = value
        End Set
    End Property
#End Region
End Class

Public Class cOutObject
#Region " Private Variables "
    Private m_OutId As Int64
    Private m_OutDate As Date
    Private m_OutAmount As Double
    Private m_OutRemark As String
    Private m_OutOwner As String
#End Region
#Region " Constructors "
    ''' <summary>
    ''' As in cMoneyObject, only the id is set here; the date, amount, owner and remark start at
    ''' their defaults.
    ''' </summary>
    Public Sub New(ByVal whichId As Int64)
        m_OutId = whichId
    End Sub
#End Region
#Region " Public Properties "
    Public ReadOnly Property OutId() As Int64
        Get
            Return m_OutId
        End Get
    End Property
    Public Property OutDate() As Date
        Get
            Return m_OutDate
        End Get
        Set(ByVal value As Date)
            m_OutDate = value
        End Set
    End Property
    Public Property OutAmount() As Double
        Get
            Return m_OutAmount
        End Get
        Set(ByVal value As Double)
            m_OutAmount = value
        End Set
    End Property
    ''' <summary>
    ''' The owner is stored as given, without checks for empty or Nothing values.
    ''' </summary>
    Public Property OutOwner() As String
        Get
            Return m_OutOwner
        End Get
        Set(ByVal value As String)
            m_OutOwner = value
        End Set
    End Property
    Public Property OutRemark() As String
        Get
            Return m_OutRemark
        End Get
        Set(ByVal value As String)
            m_OutRemark = value
        End Set
    End Property
#End Region
End Class
