' Stand-in for the outside tables service that res_LuchotChay's tables came from, which can't be had here.
' It reads a resx and writes each Resources\<name>.csv that the resx references and that is missing:
' plain astronomical sunrise or sunset times at sea level (NOAA's solar computation, zenith 90.833°),
' one row a civil day of a Hebrew year, in the local time of a place from places.csv.
Module Program
    Const Radians As Double = Math.PI / 180

    Sub Main(args As String())
        Dim places As New Dictionary(Of String, String())
        For Each line In File.ReadLines(Path.Combine(AppContext.BaseDirectory, "places.csv")).Skip(1)
            Dim fields = line.Split(","c)
            places(fields(0)) = fields
        Next
        Dim resx = Path.GetFullPath(args(0))
        Dim hebrew As New HebrewCalendar()
        For Each entry In XDocument.Load(resx).Root.Elements("data")
            Dim target = Path.Combine(Path.GetDirectoryName(resx), entry.Element("value").Value.Split(";"c)(0).Replace("\"c, Path.DirectorySeparatorChar))
            If File.Exists(target) Then Continue For
            ' <place>_<region>_<year>_<kind>; the region isn't used, and any kind but Sunset gives sunrise times
            Dim parts = entry.@name.Split("_"c)
            Dim place = places(String.Join("_", parts, 0, parts.Length - 3))
            Dim year = CInt(parts(parts.Length - 2))
            Dim sunset = parts(parts.Length - 1) = "Sunset"
            Dim latitude = Double.Parse(place(1), CultureInfo.InvariantCulture)
            Dim longitude = Double.Parse(place(2), CultureInfo.InvariantCulture)
            Dim zone = TimeZoneInfo.FindSystemTimeZoneById(place(3))
            Dim table As New StringBuilder(If(sunset, "date,sunset", "date,sunrise") & vbLf)
            Dim day = hebrew.ToDateTime(year, 1, 1, 0, 0, 0, 0)
            Dim nextYear = hebrew.ToDateTime(year + 1, 1, 1, 0, 0, 0, 0)
            While day < nextYear
                Dim utc = day.AddMinutes(SunTime(day, latitude, longitude, sunset))
                table.Append(day.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture) & "," & TimeZoneInfo.ConvertTimeFromUtc(utc, zone).ToString("HH:mm:ss", CultureInfo.InvariantCulture) & vbLf)
                day = day.AddDays(1)
            End While
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            File.WriteAllText(target, table.ToString())
        Next
    End Sub

    ' Minutes after 0:00 UTC of the day at which the sun rises or sets, computed for the place's noon.
    Function SunTime(day As Date, latitude As Double, longitude As Double, sunset As Boolean) As Double
        Dim t = (day.ToOADate() + 2415018.5 + 0.5 - longitude / 360 - 2451545) / 36525 ' Julian centuries since J2000
        Dim meanLongitude = ((280.46646 + t * (36000.76983 + t * 0.0003032)) Mod 360) * Radians
        Dim anomaly = (357.52911 + t * (35999.05029 - 0.0001537 * t)) * Radians
        Dim eccentricity = 0.016708634 - t * (0.000042037 + 0.0000001267 * t)
        Dim centre = Math.Sin(anomaly) * (1.914602 - t * (0.004817 + 0.000014 * t)) + Math.Sin(2 * anomaly) * (0.019993 - 0.000101 * t) + Math.Sin(3 * anomaly) * 0.000289
        Dim omega = (125.04 - 1934.136 * t) * Radians
        Dim apparentLongitude = meanLongitude + (centre - 0.00569 - 0.00478 * Math.Sin(omega)) * Radians
        Dim obliquity = (23 + (26 + (21.448 - t * (46.815 + t * (0.00059 - t * 0.001813))) / 60) / 60 + 0.00256 * Math.Cos(omega)) * Radians
        Dim declination = Math.Asin(Math.Sin(obliquity) * Math.Sin(apparentLongitude))
        Dim y = Math.Tan(obliquity / 2) ^ 2
        Dim equationOfTime = 4 / Radians * (y * Math.Sin(2 * meanLongitude) - 2 * eccentricity * Math.Sin(anomaly) + 4 * eccentricity * y * Math.Sin(anomaly) * Math.Cos(2 * meanLongitude) - 0.5 * y * y * Math.Sin(4 * meanLongitude) - 1.25 * eccentricity ^ 2 * Math.Sin(2 * anomaly))
        Dim lat = latitude * Radians
        Dim hourAngle = Math.Acos(Math.Cos(90.833 * Radians) / (Math.Cos(lat) * Math.Cos(declination)) - Math.Tan(lat) * Math.Tan(declination)) / Radians
        Return 720 - 4 * longitude - equationOfTime + If(sunset, 4, -4) * hourAngle
    End Function
End Module
