' Computes how long a beam section takes to reach a target temperature. The setters store
' geometry, material and temperature inputs and, when their flag is true, rerun CalcolaStruttura,
' whose Boolean result lands in CalcoloEffettuato. CalcolaStruttura passes the inputs to three
' helper objects: one for the section geometry, which yields the reference length L_Rif; one for
' diffusivity; and one for the Biot data with its Deltan and A series. It then gets a centre time
' from a one-term logarithmic formula and, separately, steps time forward through a Bessel series
' until the centre reaches the final temperature. Both results are kept as whole seconds and
' exposed as hours and minutes.
Imports Diagramma_Pelviza.VbFunzioni
Imports System.Math
Imports Diagramma_Pelviza.VbFunzioniGenerali


Public Class ClsCalcoloStruttura

    Public C_NumeroBiot As New ClsNumeroBiot
    Public C_Diffusivita As New ClsDiffusivita
    Public C_Struttura As New ClsDatiStruttura

    ''' <summary>
    ''' ValoreErrato is the sentinel for "not assigned" on every input and result below; the time
    ''' properties return it unchanged instead of converting it.
    ''' </summary>
    Public ValoreErrato As Integer = ValoreErratoP
    Public TracciaBreve As String = "Trasformazione di prova "
    Public SpessoreLinea As Short = 2
    Friend DatoErrore_Routine As String = "Calcolo Trasformazione"
    ''' <summary>
    ''' Routine label passed with each message to AggiungiDatoErrore; CalcolaStruttura overwrites it
    ''' on every run.
    ''' </summary>
    Private _DatoErrore_Routine As String = "Calcolo Trasformazione"
    Friend DatoErrore As String = ""
    Friend CalcoloEffettuato As Boolean = False
    Friend CodiceDiagramma As String
    Friend Etichetta As String
    Friend T_min As Single = 0
    Private Flagcalcolo As String
    Private _DisegnaLinee As Boolean = True
    Private _SpessoreLinea As Short = 2
    Private _Cost_Trasf_UM_Portata As Single
    Private _CodiceUM_Portata As String = "kgs"
    Private _CK_Dati_Calcolo As String = ""

    '_________________Dati di input per le trasformazioni e 
    Private _Quota As Single = ValoreErrato
    Private _Adduttanza As Single = ValoreErrato
    Private _Conducibilita As Single = ValoreErrato
    Private _Lunghezza As Single = ValoreErrato
    Private _NumeroBiot As Single = ValoreErrato
    Private _Diametro As Single = ValoreErrato
    Private _Altezza As Single = ValoreErrato
    Private _Base As Single = ValoreErrato
    Private _Massavolumica As Single = ValoreErrato
    Private _Diffusivita As Single = ValoreErrato
    Private _CaloreSpecifico As Single = ValoreErrato
    Private _TemperaturaIniziale As Single = ValoreErrato
    Private _TemperaturaFinale As Single = ValoreErrato
    Private _TemperaturaCentroTrave As Single = ValoreErrato
    Private _TempoNecessario As Int32 = ValoreErrato
    Private _TempoNecessarioCentroTrave As Int32 = ValoreErrato
    ''' <summary>
    ''' Number of position intervals across the section; the loop evaluates N + 1 points from 0 to 1
    ''' in steps of 1/N, so 15 gives 16 points.
    ''' </summary>
    Private _NumeroPuntiTemperature As Int32 = 15
    Private Delta_n(4) As Single
    ''' <summary>
    ''' Copy of the adduttance, set by each run once the Biot data succeed; it is separate from the
    ''' private _Adduttanza behind AdduttanzaP.
    ''' </summary>
    Friend Adduttanza As Single = ValoreErrato

    '________ Dati di Output per il grafico ________
    Private _TipoLinea As Integer = 1
    Private _ColoreLinea As Integer = Color.Blue.ToArgb()
    Private _ColorePunto As Integer = Color.Blue.ToArgb()
    Friend PotBat As Single = ValoreErrato
    Private _PressAtm As Single = PressioneAtmosfericaP
    Sub New()

        Try

        Catch ex As Exception
            MostraErrore(ex, "Struttura")
        End Try

    End Sub
    Public Property ColorePunto() As Integer

        Get
            Return _ColorePunto
        End Get

        Set(ByVal Value As Integer)
            _ColorePunto = Value
        End Set
    End Property
    Public Property ColoreLinea() As Integer
        Get
            Return _ColoreLinea
        End Get
        Set(ByVal Value As Integer)
            _ColoreLinea = Value
        End Set
    End Property
    Public Property TipoLinea() As Integer

        Get
            Return _TipoLinea
        End Get

        Set(ByVal Value As Integer)
            _TipoLinea = Value
        End Set
    End Property

    ''' <summary>
    ''' Recalculates only when the new value differs; the value is kept in a Single field while the
    ''' property is Int32, so reads round it to a whole number.
    ''' </summary>
    Public Property Quota() As Int32
        Get
            Return _Quota
        End Get
        Set(ByVal Value As Int32)
            If Not Value = _Quota Then
                _Quota = Value
                CalcoloEffettuato = CalcolaStruttura()
            End If
        End Set
    End Property
    Public WriteOnly Property DisegnaPunti As Boolean
        Set(ByVal Value As Boolean)
        End Set
    End Property
    Public Property DisegnaLinee As Boolean
        Get
            Return _DisegnaLinee
        End Get
        Set(ByVal Value As Boolean)
            _DisegnaLinee = Value
        End Set
    End Property

    ''' <summary>
    ''' The Single value goes into an Int32 field and is rounded, e.g. 15.6 becomes 16.
    ''' </summary>
    Public Property NumeroPuntiTemperature(Optional ByVal EffettuaRicalcolo As Boolean = True) As Single
        Get
            Return _NumeroPuntiTemperature
        End Get
        Set(ByVal Value As Single)
            _NumeroPuntiTemperature = Value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaStruttura()
        End Set
    End Property
    ''' <summary>
    ''' Geometry and material setters recalculate by default; pass False to set several inputs and
    ''' recalculate once, with the last one.
    ''' </summary>
    Public Property AltezzaP(Optional ByVal EffettuaRicalcolo As Boolean = True) As Single
        Get
            Return _Altezza

        End Get
        Set(ByVal Value As Single)
            _Altezza = Value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaStruttura()
        End Set
    End Property

    Public Property BaseP(Optional ByVal EffettuaRicalcolo As Boolean = True) As Single
        Get
            Return _Base

        End Get
        Set(ByVal Value As Single)
            _Base = Value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaStruttura()
        End Set
    End Property
    Public Property DiametroP(Optional ByVal EffettuaRicalcolo As Boolean = True) As Single
        Get
            Return _Diametro
        End Get
        Set(ByVal Value As Single)
            _Diametro = Value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaStruttura()
        End Set
    End Property
    Public Property AdduttanzaP(Optional ByVal EffettuaRicalcolo As Boolean = True) As Single
        Get
            Return _Adduttanza
        End Get
        Set(ByVal Value As Single)
            _Adduttanza = Value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaStruttura()
        End Set
    End Property

    Public Property ConducibilitaP(Optional ByVal EffettuaRicalcolo As Boolean = True) As Single
        Get
            Return _Conducibilita
        End Get
        Set(ByVal Value As Single)
            _Conducibilita = Value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaStruttura()
        End Set
    End Property
    Public Property CaloreSpecificoP(Optional ByVal EffettuaRicalcolo As Boolean = True) As Single
        'Variano tra = 400-900 J/KgK =Kpa Cessere in kJ/Kg°K per le calorie, Potere calorifico, volume specifico, Lavoro, Enterpia
        'Gas monoatomici = 3/2 R/m Rnel SI = 8,31   gas biatomici = 5/2 R/m 
        Get
            Return _CaloreSpecifico
        End Get
        Set(ByVal Value As Single)
            _CaloreSpecifico = Value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaStruttura()
        End Set
    End Property

    Public Property MassaVolumicaP(Optional ByVal EffettuaRicalcolo As Boolean = True) As Single
        Get
            Return _Massavolumica
        End Get
        Set(ByVal Value As Single)
            _Massavolumica = Value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaStruttura()
        End Set
    End Property
    Public Property LunghezzaP(Optional ByVal EffettuaRicalcolo As Boolean = True) As Single
        Get
            Return _Lunghezza
        End Get
        Set(ByVal Value As Single)
            _Lunghezza = Value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaStruttura()
        End Set
    End Property

    Public Property NumeroBiotP(Optional ByVal EffettuaRicalcolo As Boolean = True) As Single
        Get
            Return _NumeroBiot

        End Get
        Set(ByVal Value As Single)
            _NumeroBiot = Value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaStruttura()
        End Set
    End Property
    ''' <summary>
    ''' Temperature setters default to no recalculation, so temperatures can be assigned without a
    ''' run; a later setter with its flag true, or a direct call, applies them.
    ''' </summary>
    Public Property TemperaturaIniziale(Optional ByVal EffettuaRicalcolo As Boolean = False) As Single
        Get
            Return _TemperaturaIniziale
        End Get
        Set(ByVal Value As Single)
            _TemperaturaIniziale = Value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaStruttura()
        End Set
    End Property
    Public Property TemperaturaFinale(Optional ByVal EffettuaRicalcolo As Boolean = False) As Single
        Get
            Return _TemperaturaFinale

        End Get
        Set(ByVal Value As Single)
            _TemperaturaFinale = Value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaStruttura()
        End Set
    End Property
    Public Property TemperaturaCentroTrave(Optional ByVal EffettuaRicalcolo As Boolean = False) As Single
        Get
            Return _TemperaturaCentroTrave

        End Get
        Set(ByVal Value As Single)
            _TemperaturaCentroTrave = Value
            If EffettuaRicalcolo Then CalcoloEffettuato = CalcolaStruttura()
        End Set
    End Property

    Public ReadOnly Property Diffusivita As Single
        Get
            Return C_Diffusivita.dif

        End Get
    End Property
    ''' <summary>
    ''' Scales the diffusivity by one million and rounds to four decimals, e.g. 1.2E-6 becomes 1.2.
    ''' </summary>
    Public ReadOnly Property Diffusivita_inmm As Single
        Get
            Return Round(C_Diffusivita.dif * 1000000, 4)
        End Get
    End Property
    ''' <summary>
    ''' Whole hours by integer division of the seconds, e.g. 13863 s gives 3; the sentinel is
    ''' returned as is rather than divided.
    ''' </summary>
    Public ReadOnly Property OreNecessarie() As Integer
        Get
            If _TempoNecessario = ValoreErrato Then
                Return ValoreErrato
            Else
                Return _TempoNecessario \ 60 \ 60
            End If
        End Get
    End Property
    ''' <summary>
    ''' Remaining whole minutes within the hour: 13863 Mod 3600 = 3063, and 3063 \ 60 = 51.
    ''' </summary>
    Public ReadOnly Property MinutiNecessari() As Integer
        Get
            If _TempoNecessario = ValoreErrato Then
                Return ValoreErrato
            Else
                Return (_TempoNecessario Mod 3600) \ 60
            End If
        End Get
    End Property
    ''' <summary>
    ''' Same conversion as OreNecessarie and MinutiNecessari, applied to the centre time set by
    ''' TempoPerTemperaturaCentroTavola.
    ''' </summary>
    Public ReadOnly Property OreCentroTrave() As Integer
        Get
            If _TempoNecessarioCentroTrave = ValoreErrato Then
                Return ValoreErrato
            Else
                Return _TempoNecessarioCentroTrave \ 60 \ 60
            End If
        End Get
    End Property
    Public ReadOnly Property MinutiCentroTrave() As Integer
        Get
            If _TempoNecessarioCentroTrave = ValoreErrato Then
                Return ValoreErrato
            Else
                Return (_TempoNecessarioCentroTrave Mod 3600) \ 60
            End If
        End Get
    End Property
    ''' <summary>
    ''' Returns True only when the stepped time was found. Early exits return False: missing beam
    ''' data or temperatures add a message to the error list, while a failed geometry or Biot step
    ''' returns without adding one here.
    ''' </summary>
    Friend Overridable Function CalcolaStruttura() As Boolean
        ' Clears the previous errors, the times and all three helpers' results, so a failed run
        ' leaves no stale values.
        DsCalcoli.DatoErrore.Clear()
        _TempoNecessario = ValoreErrato
        _TempoNecessarioCentroTrave = ValoreErrato
        C_NumeroBiot.AzzeraValori()
        C_Diffusivita.AzzeraValori()
        C_Struttura.AzzeraValori()

        ' The temperatures are copied once, so the loop works on fixed values.
        Dim Temp_iniz As Single = _TemperaturaIniziale
        Dim Temp_fin As Single = _TemperaturaFinale
        _DatoErrore_Routine = "Calcola Albero"

        ' Each helper gets its inputs with False except the last, which passes True; the geometry
        ' and Biot blocks below follow the same pattern.
        C_Diffusivita.Conducibilita(False) = _Conducibilita
        C_Diffusivita.Massavolumica(False) = _Massavolumica
        ' The specific heat is multiplied by 1000 before it is handed over, e.g. 0.9 becomes 900.
        C_Diffusivita.CaloreSpecifico(True) = _CaloreSpecifico * 1000
        ' Because the tests are joined by And, the run stops only when all three of height, base
        ' and diameter are unassigned; any one of them is enough to continue.
        If _Altezza = ValoreErrato And _Base = ValoreErrato And _Diametro = ValoreErrato Then
            DatoErrore = "Errore: dati trave non assegnati "
            AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
            Return False
        End If
        Try
            '-------Qui Calcolo il caso di Slab dove ricavo il numero di biot

            If _Lunghezza > ValoreErrato Then C_Struttura.LunghezzaTrave(False) = _Lunghezza
            ' Only values above the sentinel are forwarded. Height, base and diameter are divided
            ' by 100 (30 becomes 0.3), while the length goes through unscaled.
            If _Altezza > ValoreErrato Then C_Struttura.Altezza(False) = _Altezza / 100
            If _Base > ValoreErrato Then C_Struttura.Base(False) = _Base / 100
            If _Diametro > ValoreErrato Then C_Struttura.Diametro(True) = _Diametro / 100
            ' If the assignments did not leave the geometry computed, it is computed explicitly
            ' here; a failure ends the run.
            If C_Struttura.CalcoloEffettuato = False Then
                If Not C_Struttura.CalcolaValori Then
                    Return False
                End If
            End If
            ' The Biot helper uses the reference length from the geometry helper, so this block
            ' must follow the geometry step.
            C_NumeroBiot.Lunghezza(False) = C_Struttura.L_Rif
            C_NumeroBiot.Adduttanza(False) = _Adduttanza
            C_NumeroBiot.Conducibilita(False) = _Conducibilita
            C_NumeroBiot.NumeroBiot(True) = _NumeroBiot

            If C_NumeroBiot.CalcoloEffettuato = False Then

                Return False
            End If
            ' Temperatures are checked only after the geometry and Biot steps, so those helpers
            ' still receive their inputs when a temperature is missing.
            If Temp_iniz = ValoreErrato Or Temp_fin = ValoreErrato Then
                DatoErrore = "Errore: Manca una delle due temperature "
                AggiungiDatoErrore(DatoErrore, _DatoErrore_Routine)
                Return False
            End If
            ' qui ho il numero di biot e le correzioni dell'angolo estremo
            TempoPerTemperaturaCentroTavola()

            ' TempoPerTemperaturaCentroTavola, called just above, stores its result in
            ' _TempoNecessarioCentroTrave and its return value is discarded; R1_Lunghezza is the
            ' same L_Rif it used.
            Dim R1_Lunghezza As Single = C_Struttura.L_Rif ''lunghezza di riferimento della trave
            Me.Adduttanza = _Adduttanza

            '------il seguente è un ciclo While che si esegue solo
            '        su una singola temperatura finale e termina quando la 
            '        temperatura raggiunta è maggiore o uguale alla temperatura finale
            '        con il doppio ciclo For conteggia tutto il tempo necessario
            Dim passatempo As Single = 0
            ' Time step in seconds; it doubles as the elapsed time grows.
            Dim PassoTempo As Integer = 60
            Dim NewTempFin As Single = ValoreErrato
            Dim NumeroPuntiTemp As Int32 = _NumeroPuntiTemperature
            Do


                ' Fourier number for the current time, t·dif/L²: t = 3600, dif = 1E-6 and L = 0.1
                ' give Fo = 0.36.
                Dim Fo As Double = passatempo * C_Diffusivita.dif / R1_Lunghezza ^ 2
                ' Each point sums A·Bessel(0, δ·x)·e^(−δ²·Fo) over every Deltan entry with its
                ' matching A coefficient. Only point 0 is kept, as NewTempFin; the other points
                ' are computed and dropped.
                For I1 = 0 To NumeroPuntiTemp
                    Dim NewTemp As Single = ValoreErrato
                    Dim PosAdim As Single = I1 / NumeroPuntiTemp
                    Dim xx As Single = Round(PosAdim, 4)
                    Dim Somma As Single = 0
                    For I = 0 To C_NumeroBiot.Deltan.Count - 1    ''primo Elemento Dimensionale di Delta_n
                        Dim Delta_n As Single = C_NumeroBiot.Deltan(I)
                        Dim PrimoBessel As Single = Bessel(0, Delta_n * xx, 0.00001, 0)
                        Somma = Somma + C_NumeroBiot.A(I) * PrimoBessel * E ^ (-Delta_n ^ 2 * Fo)
                    Next
                    ' Somma = 1 gives Temp_iniz and Somma = 0 gives Temp_fin; with Ti 20, Tf 100
                    ' and Somma 0.25 the result is 100 − 0.25·80 = 80.
                    Dim Appo2 As Single = Temp_fin - Somma * (Temp_fin - Temp_iniz)
                    NewTemp = Round(Appo2, 2)
                    If I1 = 0 Then NewTempFin = NewTemp

                Next
                ' The step doubles when the time equals twenty steps, and it lands on that mark
                ' exactly each time: 60 s becomes 120 at 1200 s, then 240 at 2400 s, 480 at 4800
                ' s, and so on up to 7680 at 76800 s, after which the 7200 limit stops further
                ' doubling.
                If passatempo = PassoTempo * 20 And PassoTempo < 7200 Then PassoTempo = PassoTempo * 2
                passatempo += PassoTempo
                ' The loop continues while the centre is below Temp_fin, above −150 and under
                ' 540000 s (150 hours). The time cap ends the search even if the target is never
                ' reached, and that last evaluated time is then stored.
                MsgBar("Temperatura  =  " & NewTempFin.ToString, 0)
            Loop While NewTempFin < Temp_fin And NewTempFin > -150 And passatempo < 540000
            ' The last step is taken back, to the instant whose temperature met the exit test. The
            ' Single is rounded into an Int32 number of seconds.
            _TempoNecessario = passatempo - PassoTempo
        Catch ex As Exception
            ' Any exception is reported through MostraErrore and returns False, with
            ' _TempoNecessario left at the sentinel.
            Call MostraErrore(ex, "Calcolo albero")
            Return False
        End Try
        ' Clears the progress message written at each step.
        MsgBar("", 0)
        Return True
    End Function
    ''' <summary>
    ''' Closed-form centre time from theta = (Tc − Tf)/(Ti − Tf), with tau = −InvBiot·ln(theta) and
    ''' time = tau·L²/dif. Tc 60, Tf 100 and Ti 20 give theta 0.5; with InvBiot 2, tau = 1.386, and
    ''' L = 0.1 with dif = 1E-6 give 13863 s.
    ''' </summary>
    Private Function TempoPerTemperaturaCentroTavola() As Single
        '--------------------hHo già caricato _NumeroBiot (solo per geometria slab)
        '        lunghezza di riferimento della trave
        Dim Temp_Point1 As Single = (Me.TemperaturaCentroTrave(False) - Me.TemperaturaFinale(False)) / (Me.TemperaturaIniziale(False) - Me.TemperaturaFinale(False))
        ' theta must be above 0 and at most 1 for Log to give a time that is not negative: above 1
        ' the time is negative, and at 0 or below Log is not finite. A centre temperature left
        ' unassigned gives such a theta, and the centre time stays unassigned.
        If Not (Temp_Point1 > 0 And Temp_Point1 <= 1) Then Return ValoreErrato
        Dim InvBiot As Single = C_NumeroBiot.Inverso_Biot
        Dim Tau As Single = -InvBiot * Log(Temp_Point1)
        ' Assigning the Single to the Int32 field rounds to whole seconds, and the function
        ' returns that rounded value.
        _TempoNecessarioCentroTrave = Tau * C_Struttura.L_Rif ^ 2 / C_Diffusivita.dif
        Return _TempoNecessarioCentroTrave
    End Function
End Class
