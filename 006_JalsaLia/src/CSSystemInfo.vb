''' <summary>
''' The session of a program: the user logged in, the business date, the date window that
''' transaction screens load, and the fiscal year the business date is posted to.
''' </summary>
Public Class CSSystemInfo

    ''' <summary>
    ''' A field, not a property, so that callers can assign UserInfo.UserID and UserNo directly.
    ''' </summary>
    Public UserInfo As UserCredentialDef

    Private m_BusinessDate As Date
    Private m_Periods() As AccPeriodDef = New AccPeriodDef() {}

    Public Property StartDate() As Date
    Public Property EndDate() As Date

    ''' <summary>
    ''' Setting the business date also makes this the session that JalsaLia.SystemInfo reads.
    ''' </summary>
    Public Property BusinessDate() As Date
        Get
            Return m_BusinessDate
        End Get
        Set(ByVal value As Date)
            m_BusinessDate = value
            SystemInfo.Current = Me
        End Set
    End Property

    ''' <summary>
    ''' Builds the twelve periods of fiscal year AccYear: period 1 is StartMonth of that year and
    ''' the following periods run on month by month, into the next calendar year after December.
    ''' </summary>
    Public Sub GenerateAccPeriod(ByVal AccYear As Short, ByVal StartMonth As Short)
        Dim i As Integer
        ReDim m_Periods(11)
        For i = 0 To 11
            m_Periods(i).AccYear = AccYear
            m_Periods(i).AccPeriod = CShort(i + 1)
            m_Periods(i).ActYear = CShort(AccYear + (StartMonth - 1 + i) \ 12)
            m_Periods(i).ActMonth = CShort((StartMonth - 1 + i) Mod 12 + 1)
        Next
    End Sub

    ''' <summary>
    ''' The period of the business date in the generated year. A business date outside that
    ''' year, or no year generated yet, gives an AccYear (and AccPeriod) of 0.
    ''' </summary>
    Public ReadOnly Property BusinessPeriod() As AccPeriodDef
        Get
            For Each p As AccPeriodDef In m_Periods
                If p.ActYear = m_BusinessDate.Year AndAlso p.ActMonth = m_BusinessDate.Month Then Return p
            Next
            Return New AccPeriodDef
        End Get
    End Property
End Class

''' <summary>
''' The current session for code that has no CSSystemInfo of its own: the CSSystemInfo whose
''' business date was set last.
''' </summary>
Public Module SystemInfo
    Friend Current As CSSystemInfo

    Public ReadOnly Property BusinessPeriod() As AccPeriodDef
        Get
            If Current Is Nothing Then Return New AccPeriodDef
            Return Current.BusinessPeriod
        End Get
    End Property
End Module
