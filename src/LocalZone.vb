''' <summary>
''' The Windows name of a time zone ("Central Standard Time") on Windows and under Mono, where
''' the zone's id is an IANA id ("America/Chicago") and StandardName an abbreviation.
''' </summary>
Public Module LocalZone
    Public Function WindowsZoneName(zone As TimeZoneInfo) As String
        Dim windowsId As String = Nothing
        If TimeZoneConverter.TZConvert.TryIanaToWindows(zone.Id, windowsId) Then Return windowsId
        Return zone.StandardName
    End Function
End Module
