''' <summary>
''' What a receiver and a transmitter share: the poll flags that ClMWDave and the forms set and
''' read, the state, the common status flags and the colour of a reading's state.
''' </summary>
Public MustInherit Class ClDave

    ''' <summary>Whether the unit answered its last request within Porta.ReadTimeout.</summary>
    Public Property Connessa As Boolean
    ''' <summary>Only configured units are polled.</summary>
    Public Property Configurata As Boolean
    ''' <summary>Set when the setup must be read at the next poll; cleared once it is read.</summary>
    Public Property ReadSetup As Boolean = True
    ''' <summary>Set when Setup must be written at the next poll; cleared once the unit answers.</summary>
    Public Property InviaConfigurazione As Boolean
    Public Property Stato As ClMWDave.EnumStato

    Public Property Tamper As Boolean
    Public Property Errore As Boolean
    Public Property SupplyError As Boolean
    Public Property BatteryError As Boolean

    ''' <summary>
    ''' The background colour with which a reading in the given state is painted.
    ''' </summary>
    Default Public ReadOnly Property Colore(ByVal statoLettura As ClMWDave.EnumStato) As Color
        Get
            Select Case statoLettura
                Case ClMWDave.EnumStato.PreAllarme
                    Return Color.Yellow
                Case ClMWDave.EnumStato.Allarme
                    Return Color.Red
                Case Else
                    Return Color.LightGreen
            End Select
        End Get
    End Property

    ''' <summary>The fields of a W request after the command: setup flags, frequency and the rest.</summary>
    Friend MustOverride Function ComandoSetup() As String
    ''' <summary>Reads a C or W reply, split on spaces, into the setup.</summary>
    Friend MustOverride Sub LeggiSetup(ByVal campi() As String)
    ''' <summary>
    ''' Reads an S reply, split on spaces: state, flags, readings, reading states; here the state
    ''' and the flags that both units have first.
    ''' </summary>
    Friend Overridable Sub LeggiStato(ByVal campi() As String)
        Stato = Val(campi(1))
        Tamper = Flag(campi(2), 0)
        Errore = Flag(campi(2), 1)
        SupplyError = Flag(campi(2), 2)
        BatteryError = Flag(campi(2), 3)
    End Sub

    ''' <summary>One flag of a field of 0/1 characters.</summary>
    Protected Shared Function Flag(ByVal campo As String, ByVal i As Integer) As Boolean
        Return campo(i) = "1"c
    End Function

    ''' <summary>Writes flags as a field of 0/1 characters.</summary>
    Protected Shared Function Flags(ByVal ParamArray valori() As Boolean) As String
        Dim campo As String = ""
        For Each valore As Boolean In valori
            campo &= If(valore, "1", "0")
        Next
        Return campo
    End Function

    ''' <summary>A number written with '.' as decimal point.</summary>
    Protected Shared Function Numero(ByVal valore As Double) As String
        Return valore.ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

End Class
