Partial Friend Module Gegevens


#Region "Dropdownlijsten"

    ''' <summary>
    ''' Each call replaces Form1.treinsoorten with a new seven-element array, so earlier contents
    ''' are discarded rather than added to.
    ''' </summary>
    Public Sub treinsoorten()
        Form1.treinsoorten = {"Stoptrein", "Sprinter", "Sneltrein", "Intercity", "Fyra", "Thalys", "ICE"}
    End Sub

    Public Sub omroepberichten()
        ' "(Geen)" sits at index 0, so the 21 real messages occupy indexes 1 to 21 of this
        ' 22-element array.
        Form1.omroepberichten = {"(Geen)", "Deze Sprinter rijdt niet verder", "Extra controle", "Waarschuwing gladde perrons", "Aankondiging combineren", _
                                  "Testbericht servicemonteur", "Verboden te roken", "Uistappen", "Zakkenrollers", "Zakkenrollers (Engels)", _
                                  "Welkom Sprinter", "Dodenherdenking", "Nieuwe dienstregeling", "Afval", "Denk aan uw eigendommen", _
                                  "Vergeet uw eigendommen niet", "Harwich London Liverpool Street", "Werkzaamheden", "Rijdt niet verder dan", "OV-Chipkaart", "Stopt vandaag ook in", _
                                  "Jingle"}
    End Sub

    Public Sub maanden()
        ' The array is zero-based, so a month number maps to index number minus one: month 3 gives
        ' index 2, "Maart".
        Form1.maanden = {"Januari", "Februari", "Maart", "April", "Mei", "Juni", "Juli", "Augustus", "September", "Oktober", "November", "December"}
    End Sub

#End Region

End Module
