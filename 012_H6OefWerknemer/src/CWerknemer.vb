''' <summary>
''' Keeps three values together: a name string, a geslachten value (Man = 0, Vrouw = 1) and a date.
''' The parameterless constructor fills in an empty name, geslachten.Man and today's date, while the
''' three-argument constructor takes each value as given. Both constructors go through the public
''' properties, whose setters store straight into the private fields without any check, so later
''' assignments replace values the same way.
''' </summary>
Public Class CWerknemer
    Public Enum geslachten As Integer
        Man = 0
        Vrouw = 1
    End Enum

    Private mNaam As String

    Private mGeslacht As geslachten

    Private mDatumindienst As Date
    Public Sub New()
        naam = ""
        geslacht = geslachten.Man
        datumindienst = Date.Today
    End Sub
    Public Sub New(ByVal naamValue As String, ByVal geslachtValue As geslachten, ByVal datumindienstValue As Date)
        naam = naamValue
        geslacht = geslachtValue
        datumindienst = datumindienstValue
    End Sub
    Public Property naam() As String
        Get
            Return mNaam
        End Get
        Set(ByVal Value As String)
            mNaam = Value
        End Set
    End Property
    Public Property geslacht() As geslachten
        Get
            Return mGeslacht
        End Get
        Set(ByVal Value As geslachten)
            mGeslacht = Value
        End Set
    End Property
    Public Property datumindienst() As Date
        Get
            Return mDatumindienst
        End Get
        Set(ByVal Value As Date)
            mDatumindienst = Value
        End Set
    End Property

End Class
