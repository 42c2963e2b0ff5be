Module modProgram

#Region "   Public Variables"

    Public ASCII(127) As Char               'The ASCII character set, indexed by character code.

    ' The program info record, filled by InitializeProgramInfo.
    Public MyProduct As String
    Public MyVersion As String
    Public MyCopyright As String
    Public MyCompany As String

    Public ExitInProgress As Boolean = False    'Set once the application exit process has started.

#End Region

#Region "   Program Start-up Routines"

    Public Sub InitASCII()
        ' Initialize the ASCII character set definitions.
        For intCode As Integer = 0 To 127
            ASCII(intCode) = Chr(intCode)
        Next
    End Sub

    Public Sub InitializeProgramInfo(ByVal intVersionFields As Integer)
        ' Read the program info from the program's own assembly (My.Application.Info would read
        ' the entry assembly, which is the host's when a host loads the program). intVersionFields
        ' is how many fields of the version are shown: 3 gives "1.0.0".
        With New ApplicationServices.AssemblyInfo(Reflection.Assembly.GetExecutingAssembly())
            MyProduct = .ProductName
            MyVersion = .Version.ToString(intVersionFields)
            MyCopyright = .Copyright
            MyCompany = .CompanyName
        End With
    End Sub

#End Region

#Region "   Donation Routines"

    Public Sub DisplayDonationScreen(ByVal blnModal As Boolean, ByVal blnTopMost As Boolean)
        frmAboutWithDonations.TopMost = blnTopMost
        If blnModal Then
            frmAboutWithDonations.ShowDialog()
        Else
            frmAboutWithDonations.Show()
        End If
    End Sub

    Public Sub GoToDonationPage()
        ' Open the donation page in the desktop's browser. On Unix the address is handed to
        ' xdg-open, as Mono's Process.Start cannot open an address by itself.
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", My.Settings.DonationURL)
        Else
            Process.Start(My.Settings.DonationURL)
        End If
    End Sub

#End Region

#Region "   Program Exit Routine"

    Public Sub ExitProgram(ByVal blnForce As Boolean)
        ' Run the application exit process. ExitInProgress keeps it from running twice.
        ExitInProgress = True
        If blnForce Then
            Application.Exit()          'Closes every open window and ends the application.
        End If
    End Sub

#End Region

End Module
