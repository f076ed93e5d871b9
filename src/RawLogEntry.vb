' Holds one logged sample as a plain data record: a timestamp, eight Single readings and seven
' Boolean flags.
Option Strict On

Imports Telerik.OpenAccess

''' <summary>
''' The Persistent attribute lets Telerik OpenAccess store this class, with its auto-properties
''' mapped as stored fields.
''' </summary>
<Persistent()> _
Public Class RawLogEntry
    Public Property LogTimestamp As Date
    Public Property tempOfenVorlauf As Single
    Public Property tempOfenRuecklauf As Single
    Public Property tempHeizkreisVorlauf As Single
    Public Property tempHeizkreisRuecklauf As Single
    Public Property tempPufferVorlauf As Single
    Public Property tempPufferRuecklauf As Single
    Public Property tempAbgas As Single
    Public Property tempAussen As Single

    ''' <summary>
    ''' The flags are independent properties; nothing here keeps ofenEin and ofenAus from both being
    ''' True.
    ''' </summary>
    Public Property eingehendeAnforderung As Boolean
    Public Property ofenBlockiert As Boolean
    Public Property ofenEin As Boolean
    Public Property ofenAus As Boolean
    Public Property anforderungVerzoegert As Boolean
    Public Property abschaltungVerzoegert As Boolean
    Public Property ofenBrennt As Boolean
End Class
