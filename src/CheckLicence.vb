''' <summary>
''' The licence check, run by the start before SetUp shows. The program as built is the demo
''' (userstatus 0), which may be used for 30 days from the date of the program file.
''' </summary>
Module CheckLicence
    Public timelimitdate As String
    Public daysleft As String

    Public Sub Check()
        Dim limit As Date
        Dim N As Long

        userstatus = 0
        limit = IO.File.GetLastWriteTime(GetType(CheckLicence).Assembly.Location).Date.AddDays(30)
        timelimitdate = String.Format("{0:dd-MM-yy}", limit)
        N = DateDiff(DateInterval.Day, Today, limit)
        daysleft = Trim(Str(N)) & IIf(N = 1, " day", " days")
        ' The last day of use is the limit date itself.
        If N < 0 Then wronglicence = True
    End Sub
End Module
