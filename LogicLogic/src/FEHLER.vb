''' <summary>
''' ULong because the meter codes further down are six bytes wide, e.g. &amp;H8181C7C7FE02, which
''' does not fit in 32 bits.
''' </summary>
Public Enum FEHLER As ULong
    ''' <summary>
    ''' Being zero, this is also the value of any FEHLER variable that was never assigned.
    ''' </summary>
    NO_RESPONSE = &H0UL
    NO_SML_TRANSPORTATION_STRUCTURE = &H1UL
    ERROR_SML_TRANSPORTATION_CRC16 = &H2UL
    NO_SML_MESSAGE_STRUCTURE = &H3UL
    ERROR_SML_CRC16 = &H4UL
    NO_CARRIER = &HAUL 'Kein Trägersignal
    NO_DIALTONE = &HBUL 'Kein Wählton
    ERROR_ = &HCUL 'Fehler kann am Modem nicht behoben
    BUSY = &HDUL
    UNKNOWN_ERROR = &HEUL 'Unbekannte Fehlermeldung

    COM_PORT_ERROR = &H10 'Kann Port nicht öffnen
    MODEM_TIMEOUT = &H11 'Modem antwortet nicht auf AT-Befehle
    CLOSE_OPEN_TIMEOUT = &H12 'Port lässt sich nicht öffnen/schließen
    INTERMESSAGE_TIMEOUT = &H13 'Zeitüberschreitung zwischen zwei Nachrichten

    'Response Diagnose from sensus meter
    INSUFFICIENT_AUTHENTICATION = &H8181C7C7FE02

    'Response E0 from sensus meter
    TARGET_ADRS_NOT_AVAILABLE = &H8181C7C7FE03 'Targeted Meteringrelatet-Object not Available
    TASK_NOT_AVAILABLE = &H8181C7C7FE04 'Target-metering-task that has not been provided 
    TARGET_ATTRIBUTE_NOT_WRITABLE = &H8181C7C7FE05
    TARGET_ATTRIBUTE_NOT_READABLE = &H8181C7C7FE06
    COM_TO_MEASURING_POINT_IS_DISTURBED = &H8181C7C7FE07
    RAWDATA_NOT_INTERPRETABLE = &H8181C7C7FE08
    VALUE_IS_OUT_OF_RANGE = &H8181C7C7FE09
    UNEXPECTED_SML_MESSAGE = &H8181C7C7FE0D
    ''' <summary>
    ''' Declared out of numeric order; &amp;H10 sorts after &amp;H0E and &amp;H0F below.
    ''' </summary>
    OPTIONAL_ELEMENT_IS_NOT_SUPPORTED = &H8181C7C7FE10
    UNKNOW_METERING_OBJEKT = &H8181C7C7FE0E
    NOT_SUPPORTED_DATA_TYPE = &H8181C7C7FE0F
    END_OF_FILE_TIMEOUT = &H8181C7C7FE14 'Txt-File (z.B. Firmware) zu große Abstände zwischen Nachrichten
    ERROR_DURING_FWUPLOAD = &H8181C7C7FE15
    ''' <summary>
    ''' These use E1 in the fifth byte, unlike the FE group above.
    ''' </summary>
    FIRMWARE_NOT_ACTIVATED = &H8181C7C7E100
    CALIBRATION_LOGBOOK_IS_FULL = &H8181C7C7E101 'Speicher für Kalibrier-Logbuch ist voll
    FIRMWARE_DOWNLOAD_AUTHENTICATION_ERROR = &H8181C7C7E102
End Enum
