''' <summary>
''' Holds one set of business details in Shared fields behind instance properties: dates, address,
''' contact numbers, registration identifiers and financial-year bounds. Because every field is
''' Shared, all BusInfo instances read and write the same storage. A value set through one instance
''' is seen through every other, and a new instance starts with whatever was last assigned. The
''' properties have no declared type, so each getter returns Object and each setter converts the
''' value to its field's declared type.
''' </summary>
Public Class BusInfo
    ''' <summary>
    ''' Until assigned, Date fields hold Date.MinValue, Integer fields hold 0 and String fields hold
    ''' Nothing.
    ''' </summary>
    Private Shared _StartDate As Date
    Private Shared _EndDate As Date
    Private Shared _BusInfo As Integer
    Private Shared _BusAddress As String
    Private Shared _BusCity As String
    Private Shared _BusZip As Integer
    Private Shared _BusState As String
    Private Shared _BusCountry As String
    Private Shared _BusWeb As String
    Private Shared _BusMail As String
    Private Shared _BusPhoneP As String
    Private Shared _BusPhoneA As Integer
    Private Shared _BusFax As String
    Private Shared _BusDirector As String
    Private Shared _BusRegOffice As String
    Private Shared _BusRegNo As String
    Private Shared _BusPAN As String
    Private Shared _FinStartDate As String
    Private Shared _FinEndDate As String


    ''' <summary>
    ''' The setter converts the incoming Object to Date, so a string that cannot be read as a date
    ''' throws InvalidCastException; EndDate behaves the same way.
    ''' </summary>
    Public Property StartDate()
        Get
            Return _StartDate
        End Get
        Set(ByVal Value)
            _StartDate = Value
        End Set
    End Property
    Public Property EndDate()
        Get
            Return _EndDate
        End Get
        Set(ByVal Value)
            _EndDate = Value
        End Set
    End Property
    Public Property BusInfo()
        Get
            Return _BusInfo
        End Get
        Set(ByVal Value)
            _BusInfo = Value
        End Set
    End Property
    Public Property BusAddress()
        Get
            Return _BusAddress
        End Get
        Set(ByVal Value)
            _BusAddress = Value
        End Set
    End Property
    Public Property BusCity()
        Get
            Return _BusCity
        End Get
        Set(ByVal Value)
            _BusCity = Value
        End Set
    End Property
    ''' <summary>
    ''' Stored as Integer, so "01234" becomes 1234 and its leading zero is lost. Text that is not
    ''' numeric throws InvalidCastException, and a number above 2,147,483,647 throws
    ''' OverflowException.
    ''' </summary>
    Public Property BusZip()
        Get
            Return _BusZip
        End Get
        Set(ByVal Value)
            _BusZip = Value
        End Set
    End Property
    Public Property BusState()
        Get
            Return _BusState
        End Get
        Set(ByVal Value)
            _BusState = Value
        End Set
    End Property
    Public Property BusCountry()
        Get
            Return _BusCountry
        End Get
        Set(ByVal Value)
            _BusCountry = Value
        End Set
    End Property
    Public Property BusWeb()
        Get
            Return _BusWeb
        End Get
        Set(ByVal Value)
            _BusWeb = Value
        End Set
    End Property
    Public Property BusMail()
        Get
            Return _BusMail
        End Get
        Set(ByVal Value)
            _BusMail = Value
        End Set
    End Property
    Public Property BusPhoneP()
        Get
            Return _BusPhoneP
        End Get
        Set(ByVal Value)
            _BusPhoneP = Value
        End Set
    End Property
    ''' <summary>
    ''' Uses the same Integer conversion as BusZip, while BusPhoneP and BusFax keep their text
    ''' exactly as given.
    ''' </summary>
    Public Property BusPhoneA()
        Get
            Return _BusPhoneA
        End Get
        Set(ByVal Value)
            _BusPhoneA = Value
        End Set
    End Property
    Public Property BusFax()
        Get
            Return _BusFax
        End Get
        Set(ByVal Value)
            _BusFax = Value
        End Set
    End Property
    Public Property BusDirector()
        Get
            Return _BusDirector
        End Get
        Set(ByVal Value)
            _BusDirector = Value
        End Set
    End Property
    Public Property BusRegOffice()
        Get
            Return _BusRegOffice
        End Get
        Set(ByVal Value)
            _BusRegOffice = Value
        End Set
    End Property
    Public Property BusRegNo()
        Get
            Return _BusRegNo
        End Get
        Set(ByVal Value)
            _BusRegNo = Value
        End Set
    End Property
    Public Property BusPAN()
        Get
            Return _BusPAN
        End Get
        Set(ByVal Value)
            _BusPAN = Value
        End Set
    End Property
    ''' <summary>
    ''' Both financial-year bounds are kept as String without conversion, unlike StartDate and
    ''' EndDate, so callers must parse them before doing date arithmetic.
    ''' </summary>
    Public Property FinStartDate()
        Get
            Return _FinStartDate
        End Get
        Set(ByVal Value)
            _FinStartDate = Value
        End Set
    End Property
    Public Property FinEndDate()
        Get
            Return _FinEndDate
        End Get
        Set(ByVal Value)
            _FinEndDate = Value
        End Set
    End Property

End Class
