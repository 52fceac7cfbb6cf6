''' <summary>
''' Models a bank account as a number, an integer balance and a creation date, and storten is its
''' only method that changes the balance. zichtrekening adds a credit limit and Spaarrekening adds
''' an interest figure. Both subclasses start from the base defaults: number 0, balance 0 and
''' today's date.
''' </summary>
Public Class rekening

#Region "Attributen"

    '****************************************************************************************************  Attributen
    Private nummer As Integer
    Private saldo As Integer
    Private creatiedatum As Date
#End Region

#Region "Constructoren"

    '****************************************************************************************************  Constructoren

    Public Sub New()
        ' Parameterless construction gives number 0, balance 0 and the current date with its time
        ' at midnight; the subclass constructors build on these defaults.
        nummer = 0
        saldo = 0
        creatiedatum = Date.Today
    End Sub 'standaardconstructor met standaardwaarden initialiseren.

    ''' <summary>
    ''' Stores the three values exactly as given, with no range check, so a negative number or
    ''' balance is kept unchanged.
    ''' </summary>
    Public Sub New(ByVal nummerValue As Integer, ByVal saldoValue As Integer, ByVal creatiedatumValue As Date)
        nummer = nummerValue
        saldo = saldoValue
        creatiedatum = creatiedatumValue
    End Sub ' centrale constructor.

#End Region

#Region "eigenshappen"

    '****************************************************************************************************  Eigenschappen 
    Public Property nummerProp() As Integer  '(vergelijkbaar als onderstaande waardoor ook de waarde getoond kan worden)
        Get
            Return nummer
        End Get
        Set(ByVal Value As Integer)
            nummer = Value
        End Set
    End Property 'nummerprop

    Public Property saldoProp() As Integer

        Get
            Return saldo
        End Get
        Set(ByVal Value As Integer)
            saldo = Value
        End Set

    End Property 'saldoProp

    Public Property creatieProp() As Date

        Get
            Return creatiedatum
        End Get
        Set(ByVal Value As Date)
            creatiedatum = Value
        End Set
    End Property
#End Region

    '****************************************************************************************************  Methoden 
    Public Sub storten(ByVal bedrag As Integer)
        ' Adds the amount straight to the balance without any check, so a negative amount lowers
        ' it: a balance of 500 with storten(-200) becomes 300.
        saldo += bedrag
    End Sub

End Class
'*************************************************************************     ZICHTREKENING 

Public Class zichtrekening
    Inherits rekening
    Private maxkrediet As Integer

    ''' <summary>
    ''' The base parameterless constructor runs implicitly first, so this account starts at number
    ''' 0, balance 0 and today, with a credit limit of 500.
    ''' </summary>
    Public Sub New()
        maxkrediet = 500
    End Sub

    ''' <summary>
    ''' Gets the same base defaults; only the credit limit comes from the caller, and it is stored
    ''' without validation.
    ''' </summary>
    Public Sub New(ByVal maxkredietValue As Integer)
        MyBase.New()
        maxkrediet = maxkredietValue
    End Sub

    Public Property maxkredietProp() As Integer

        Get
            Return maxkrediet
        End Get
        Set(ByVal Value As Integer)
            maxkrediet = Value
        End Set

    End Property 'maxkredietProp

End Class

'**************************************************************************     SPAARREKENING
Public Class Spaarrekening
    Inherits rekening
    Private intrest As Integer

    ''' <summary>
    ''' The base defaults apply here too, and the interest starts at 0.
    ''' </summary>
    Public Sub New()
        intrest = 0
    End Sub

    ''' <summary>
    ''' Only the interest comes from the caller; number, balance and date keep the base defaults.
    ''' </summary>
    Public Sub New(ByVal intrestValue As Integer)
        MyBase.New()
        intrest = intrestValue
    End Sub

    Public Property intrestProp() As Integer
        Get
            Return intrest
        End Get
        Set(ByVal Value As Integer)
            intrest = Value
        End Set
    End Property
End Class
