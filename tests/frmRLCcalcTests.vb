Imports RLCcalc

' Tests of the R-L-C Calculator through its main window, used as a user would: the program starts
' (donation screen answered with OK), values are typed, units picked and buttons clicked.
Public Class frmRLCcalcTests

#Region "   Helpers"

    ''' <summary>
    ''' xUnit makes a new instance of the test class for each test, so this collection runs before
    ''' every test and ahead of any window it makes.
    ''' </summary>
    Public Sub New()
        ' Windows of earlier tests are finalized now, while no window is being made: under Mono,
        ' libgdiplus fonts freed by the finalizer thread beside fonts being made can corrupt its heap.
        GC.Collect()
        ' Waiting, not just collecting, makes the finalizers finish before the test builds
        ' windows.
        GC.WaitForPendingFinalizers()
    End Sub

    ' Answers the first window of type T once it shows, as a user would.
    Private Shared Function WhenShown(Of T As Form)(ByVal answer As Action(Of T)) As Timer
        ' Ticks come from the UI thread's message loop, so they still run while a modal dialog's
        ' own loop holds the caller inside Show or PerformClick.
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 ' Nothing, or a window not yet visible, leaves the timer running
                                 ' to try again 50 ms later.
                                 Dim frm As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                 If frm IsNot Nothing AndAlso frm.Visible Then
                                     ' Stopped before answering, so a message loop pumped inside
                                     ' the answer cannot raise a second tick and answer twice.
                                     tmr.Stop()
                                     answer(frm)
                                 End If
                             End Sub
        tmr.Start()
        ' The caller disposes the timer through Using, which also ends it if the window never
        ' shows.
        Return tmr
    End Function

    ' Starts the program: its Load shows the donation screen, which is closed with OK.
    Private Shared Function StartProgram() As frmRLCcalc
        ' Show raises Load, which shows the donation screen, so Show does not return until the
        ' timer below clicks OK on it.
        Dim frm As New frmRLCcalc
        Using WhenShown(Of frmAboutWithDonations)(Sub(dlg) dlg.btnOK.PerformClick())
            frm.Show()
        End Using
        ' The window comes back shown with start-up done, and the caller closes or disposes it.
        Return frm
    End Function

    ' Lets the main window's timer run, which enables or disables the Calculate buttons.
    Private Shared Sub Settle()
        ' Roughly 300 ms of short sleeps with messages pumped between them, so the main window's
        ' timer gets to act on the values just typed; this is a fixed wait, not a condition.
        For intPass As Integer = 1 To 30
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>
    ''' Types a value, then picks its unit, so both changes reach the window through its change
    ''' events as a user's would.
    ''' </summary>
    Private Shared Sub Enter(ByVal txt As TextBox, ByVal strValue As String, ByVal cbo As ComboBox, ByVal strUnits As String)
        txt.Text = strValue
        cbo.SelectedItem = strUnits
    End Sub

    ''' <summary>
    ''' PerformClick does nothing on a button that cannot be selected, and a Calculate button is
    ''' enabled only after the window's timer has seen the values.
    ''' </summary>
    Private Shared Sub Click(ByVal btn As Button)
        Settle()
        btn.PerformClick()
    End Sub

    ' Puts a browser stand-in of the test's own first on PATH; returns the file that it writes the address to.
    Private Shared Function FakeBrowser() As String
        ' A new random directory under the temp folder, so tests do not share the output file.
        Dim strDir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(strDir)
        Dim strOut As String = IO.Path.Combine(strDir, "opened")
        ' A shell script named xdg-open that writes its first argument to the output file; on Unix
        ' GoToDonationPage passes the address as that argument.
        IO.File.WriteAllText(IO.Path.Combine(strDir, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > """ & strOut & """" & vbLf)
        ' The script must be executable to be run from PATH, and waiting for chmod makes sure it
        ' is before anything calls it.
        Process.Start("chmod", "+x " & IO.Path.Combine(strDir, "xdg-open")).WaitForExit()
        ' Placed first, this script is the xdg-open found by processes started from now on; ':' is
        ' the Unix separator, and each call adds another directory ahead of the earlier ones.
        Environment.SetEnvironmentVariable("PATH", strDir & ":" & Environment.GetEnvironmentVariable("PATH"))
        Return strOut
    End Function

    Private Shared Function OpenedAddress(ByVal strOut As String) As String
        ' xdg-open runs as a separate process, so the file is polled every 50 ms for up to 10
        ' seconds.
        Dim dtmEnd As Date = Now.AddSeconds(10)
        ' AndAlso binds tighter than OrElse: the wait ends once the file holds some text, or once
        ' the deadline passes.
        Do Until IO.File.Exists(strOut) AndAlso IO.File.ReadAllText(strOut) <> "" OrElse Now > dtmEnd
            Threading.Thread.Sleep(50)
        Loop
        ' Trim drops the newline that echo adds; if no file appeared, ReadAllText throws and the
        ' test fails here.
        Return IO.File.ReadAllText(strOut).Trim()
    End Function

#End Region

#Region "   Start-up, menu and window position"

    <Fact>
    Public Sub StartUp_ShowsDonationScreenThenMainWindowWithSeriesSeriesRC()
        ' The values are captured inside the answer while the dialog is open, and checked only
        ' after Show returns.
        Dim blnModal As Boolean, strVersion As String = Nothing, strCopyright As String = Nothing
        Using WhenShown(Of frmAboutWithDonations)(Sub(dlg)
                                                      ' Modal is True only for a window shown with
                                                      ' ShowDialog.
                                                      blnModal = dlg.Modal
                                                      strVersion = dlg.lblVersion.Text
                                                      strCopyright = dlg.lblCopyright.Text
                                                      dlg.btnOK.PerformClick()
                                                  End Sub)
            Using frm As New frmRLCcalc
                frm.Show()
                Assert.True(blnModal)
                Assert.Equal("Version 1.0.0", strVersion)
                Assert.Contains("FenriVia Services, LLC", strCopyright)
                Assert.True(frm.Visible)
                Assert.Empty(Application.OpenForms.OfType(Of frmSplash)())
                Assert.Equal(4, frm.tabMain.TabCount)
                ' PaleTurquoise marks each tab's chosen circuit type: series on impedance and
                ' resonance, R-C on time constant.
                Assert.Equal(Color.PaleTurquoise, frm.btnSeriesImpedance.BackColor)
                Assert.Equal(Color.PaleTurquoise, frm.btnSeriesResonance.BackColor)
                Assert.Equal(Color.PaleTurquoise, frm.btnTimeConstantRC.BackColor)
                frm.tabMain.SelectedTab = frm.pageTimeConstant
                Assert.True(frm.pnlTC_C.Visible)
                Assert.False(frm.pnlTC_L.Visible)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Splash_ShowsItsTextsAndClosesItselfAfterTheGivenSeconds()
        Using splash As New frmSplash
            ' Modal Display blocks in ShowDialog until tmrSplash, at 1 × 1000 = 1000 ms, closes
            ' the window, so the time until it returns measures the self-closing.
            Dim dtmStart As Date = Now
            splash.Display("R-L-C Calculator", "Version 1.0.0", "FenriVia Services, LLC", "Copyright", 1, True, True)
            ' The upper bound leaves room for a late tick on a busy machine.
            Assert.InRange((Now - dtmStart).TotalSeconds, 0.9, 5)
            ' A window closed from ShowDialog is hidden, not disposed, so its labels can still be
            ' read.
            Assert.False(splash.Visible)
            Assert.True(splash.TopMost)
            Assert.Equal("Version 1.0.0", splash.lblVersion.Text)
            Assert.Equal("Copyright", splash.lblCopyright.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HelpMenu_ShowsHelpTextUntilOK()
        Using frm As frmRLCcalc = StartProgram()
            Dim strHelp As String = Nothing
            ' The text is read while the window is open, before OK closes it.
            Using WhenShown(Of frmHelp)(Sub(dlg)
                                            strHelp = dlg.txtHelp.Text
                                            dlg.btnOK.PerformClick()
                                        End Sub)
                frm.mnuHelp.PerformClick()
            End Using
            Assert.Contains("TIME CONSTANT", strHelp)
            Assert.Empty(Application.OpenForms.OfType(Of frmHelp)())
        End Using
    End Sub

    <Fact>
    Public Sub AboutMenu_ShowsProgramInfoAndItsDonateButtonOpensTheDonationPage()
        ' Made before start-up so the Donate button's xdg-open is this test's script.
        Dim strOut As String = FakeBrowser()
        Using frm As frmRLCcalc = StartProgram()
            Dim strProduct As String = Nothing, strCompany As String = Nothing
            Using WhenShown(Of frmAboutWithDonations)(Sub(dlg)
                                                          strProduct = dlg.lblProduct.Text
                                                          strCompany = dlg.lblCompany.Text
                                                          ' Donate runs GoToDonationPage, and OK then closes
                                                          ' the dialog so the menu click returns.
                                                          dlg.btnDonate.PerformClick()
                                                          dlg.btnOK.PerformClick()
                                                      End Sub)
                frm.mnuAbout.PerformClick()
            End Using
            Assert.Equal("R-L-C Calculator", strProduct)
            Assert.Equal("FenriVia Services, LLC", strCompany)
            Assert.Equal("http://localhost/donate", OpenedAddress(strOut))
        End Using
    End Sub

    <Fact>
    Public Sub DonateMenu_OpensTheDonationPageInTheBrowser()
        Dim strOut As String = FakeBrowser()
        Using frm As frmRLCcalc = StartProgram()
            frm.mnuDonate.PerformClick()
            Assert.Equal("http://localhost/donate", OpenedAddress(strOut))
        End Using
    End Sub

    <Fact>
    Public Sub ExitMenu_ClosesEveryWindowAndEndsTheProgram()
        ' ExitInProgress is module-wide and outlives each test, so it is reset before start-up.
        ExitInProgress = False
        ' Not in Using: the exit process disposes this window.
        Dim frm As frmRLCcalc = StartProgram()
        ' Ctrl+X pressed in a value box is left to the box to cut with: it is not a shortcut for Exit.
        Dim ProcessCmdKey As Reflection.MethodInfo = GetType(Control).GetMethod("ProcessCmdKey", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        ' &H100 is WM_KEYDOWN with X as its key; the box's ProcessCmdKey passes the key up to the
        ' window, and False means nothing took Ctrl+X as a command.
        Dim args() As Object = {Message.Create(frm.txtX_C.Handle, &H100, New IntPtr(Keys.X), IntPtr.Zero), Keys.Control Or Keys.X}
        Assert.False(ProcessCmdKey.Invoke(frm.txtX_C, args))
        Assert.False(frm.IsDisposed)
        ' A second window shows that Exit closes every open form, not only the main one.
        Dim other As New frmHelp
        other.Show()
        frm.mnuExit.PerformClick()
        Application.DoEvents()          'Takes the quit message that Application.Exit posts, as a message loop would.
        Assert.True(frm.IsDisposed)
        Assert.True(other.IsDisposed)
        Assert.True(ExitInProgress)
    End Sub

    <Fact>
    Public Sub WindowPosition_IsKeptAcrossACloseAndANewStart_OnlyWhileNoExitIsInProgress()
        ' Reset because an earlier test, such as the Exit test, can leave the shared flag True.
        ExitInProgress = False
        Dim frm As frmRLCcalc = StartProgram()
        frm.Location = New Point(210, 130)
        ' The close saves the position; DoEvents lets it finish before the next start.
        frm.Close()
        Application.DoEvents()
        frm = StartProgram()
        Assert.Equal(New Point(210, 130), frm.Location)
        ' The exit process has run: a second closing saves nothing.
        frm.Location = New Point(50, 60)
        frm.Close()
        ' Still 210, 130: the 50, 60 of the second close was not kept.
        Using frmNext As frmRLCcalc = StartProgram()
            Assert.Equal(New Point(210, 130), frmNext.Location)
        End Using
    End Sub

#End Region

#Region "   Reactance"

    <Fact>
    Public Sub CapacitiveReactance_1uFAt1kHz()
        Using frm As frmRLCcalc = StartProgram()
            Enter(frm.txtX_C, "1", frm.cboX_C_Units, "uF")
            Enter(frm.txtX_FC, "1", frm.cboX_FC_Units, "kHz")
            Click(frm.btnCalculateCapacitiveReactance)
            ' Xc = 1 / (2π × 1000 Hz × 1e-6 F) = 159.155 ohms.
            Assert.Equal("159.155 ohms", frm.lblCapacitiveReactance.Text)
        End Using
    End Sub

    <Fact>
    Public Sub InductiveReactance_10mHAt1kHz()
        Using frm As frmRLCcalc = StartProgram()
            Enter(frm.txtX_L, "10", frm.cboX_L_Units, "mH")
            Enter(frm.txtX_FL, "1", frm.cboX_FL_Units, "kHz")
            Click(frm.btnCalculateInductiveReactance)
            ' XL = 2π × 1000 Hz × 0.01 H = 62.832 ohms.
            Assert.Equal("62.832 ohms", frm.lblInductiveReactance.Text)
        End Using
    End Sub

    ' FormatImpedance: ohms (above), kilohms and megohms.
    <Theory>
    <InlineData("1", "uF", "1", "Hz", "159.155 kilohms")>
    <InlineData("1", "pF", "1", "kHz", "159.155 megohms")>
    Public Sub Reactance_IsShownInKilohmsOrMegohmsByItsSize(ByVal strC As String, ByVal strCUnits As String, ByVal strF As String, ByVal strFUnits As String, ByVal strExpected As String)
        Using frm As frmRLCcalc = StartProgram()
            Enter(frm.txtX_C, strC, frm.cboX_C_Units, strCUnits)
            Enter(frm.txtX_FC, strF, frm.cboX_FC_Units, strFUnits)
            Click(frm.btnCalculateCapacitiveReactance)
            ' 1 uF at 1 Hz gives 159,155 ohms, shown as 159.155 kilohms; 1 pF at 1 kHz gives
            ' 159,155,000 ohms, shown as 159.155 megohms.
            Assert.Equal(strExpected, frm.lblCapacitiveReactance.Text)
        End Using
    End Sub

#End Region

#Region "   Impedance"

    Private Shared Sub EnterImpedance(ByVal frm As frmRLCcalc, ByVal strR As String, ByVal strRUnits As String, ByVal strL As String, ByVal strC As String)
        ' The tab is selected first so its controls can be clicked. L is always in mH, C in uF and
        ' F at 1 kHz, and a blank value leaves that part out.
        frm.tabMain.SelectedTab = frm.pageImpedance
        Enter(frm.txtZ_R, strR, frm.cboZ_R_Units, strRUnits)
        Enter(frm.txtZ_L, strL, frm.cboZ_L_Units, "mH")
        Enter(frm.txtZ_C, strC, frm.cboZ_C_Units, "uF")
        Enter(frm.txtZ_F, "1", frm.cboZ_F_Units, "kHz")
    End Sub

    ' R 100 ohms and L 10 mH at 1 kHz: XL = 62.832, Z = √(100² + 62.832²) = 118.101 at atan(0.62832) = 32.1 degrees;
    ' a blank C leaves the capacitor out.
    <Fact>
    Public Sub SeriesImpedance_100OhmsAnd10mHAt1kHz()
        Using frm As frmRLCcalc = StartProgram()
            EnterImpedance(frm, "100", "Ohms", "10", "")
            Click(frm.btnCalculateImpedance)
            Assert.Equal("118.101 ohms", frm.lblImpedance.Text)
            Assert.Equal("32.1 degrees", frm.lblImpedanceAngle.Text)
            ' Admittance is the reciprocal, 1 / 118.101 = 0.008467 siemens, at the opposite angle.
            Assert.Equal("8.467 millisiemens", frm.lblAdmittance.Text)
            Assert.Equal("-32.1 degrees", frm.lblAdmittanceAngle.Text)
        End Using
    End Sub

    ' R 100 ohms, C 1 uF at 1 kHz: G = 0.01, BC = 0.0062832, and with L 10 mH BL = -0.0159155.
    ' A blank L leaves the inductor out, and a blank R the resistor.
    <Theory>
    <InlineData("100", "10", "72.022 ohms", "43.9 degrees", "13.885 millisiemens", "-43.9 degrees")>
    <InlineData("100", "", "84.673 ohms", "-32.1 degrees", "11.81 millisiemens", "32.1 degrees")>
    <InlineData("", "10", "103.817 ohms", "90.0 degrees", "9.632 millisiemens", "-90.0 degrees")>
    Public Sub ParallelImpedance_100Ohms1uFAnd10mHOrNoInductorOrNoResistorAt1kHz(ByVal strR As String, ByVal strL As String, ByVal strZ As String, ByVal strZa As String, ByVal strY As String, ByVal strYa As String)
        Using frm As frmRLCcalc = StartProgram()
            EnterImpedance(frm, strR, "Ohms", strL, "1")
            frm.btnParallelImpedance.PerformClick()
            Click(frm.btnCalculateImpedance)
            ' With L: B = 0.0062832 - 0.0159155 = -0.0096323, Y = √(0.01² + 0.0096323²) = 0.013885
            ' S, Z = 1 / Y = 72.022 ohms at 43.9 degrees; with no R, Y = 0.0096323 S and the angle
            ' is a full 90 degrees.
            Assert.Equal(strZ, frm.lblImpedance.Text)
            Assert.Equal(strZa, frm.lblImpedanceAngle.Text)
            Assert.Equal(strY, frm.lblAdmittance.Text)
            Assert.Equal(strYa, frm.lblAdmittanceAngle.Text)
        End Using
    End Sub

    ' FormatAdmittance: millisiemens (above), nanosiemens, microsiemens and siemens.
    <Theory>
    <InlineData("10", "Megohms", "100 nanosiemens")>
    <InlineData("10", "Kilohms", "100 microsiemens")>
    <InlineData("0.5", "Ohms", "2 siemens")>
    Public Sub Admittance_IsShownInUnitsByItsSize(ByVal strR As String, ByVal strRUnits As String, ByVal strExpected As String)
        Using frm As frmRLCcalc = StartProgram()
            EnterImpedance(frm, strR, strRUnits, "", "")
            ' Only R is left, so Y = 1 / R: 10 megohms gives 1e-7 S, 10 kilohms 1e-4 S, and 0.5
            ' ohms 2 S.
            Click(frm.btnCalculateImpedance)
            Assert.Equal(strExpected, frm.lblAdmittance.Text)
        End Using
    End Sub

#End Region

#Region "   Resonant frequency and Q"

    Private Shared Sub EnterResonance(ByVal frm As frmRLCcalc, ByVal strL As String, ByVal strLUnits As String, ByVal strC As String, ByVal strCUnits As String)
        frm.tabMain.SelectedTab = frm.pageResonantFrequency
        ' R is fixed at 10 ohms and enters only Q.
        Enter(frm.txtRF_R, "10", frm.cboRF_R_Units, "Ohms")
        Enter(frm.txtRF_L, strL, frm.cboRF_L_Units, strLUnits)
        Enter(frm.txtRF_C, strC, frm.cboRF_C_Units, strCUnits)
    End Sub

    ' 1 mH and 1 uF: F = 1 / (2π√(1e-9)) = 5,032.9 Hz, X = √(L/C) = 31.623; R 10 ohms.
    <Fact>
    Public Sub SeriesResonance_1mHAnd1uFWith10Ohms_QIsXOverR()
        Using frm As frmRLCcalc = StartProgram()
            EnterResonance(frm, "1", "mH", "1", "uF")
            Click(frm.btnCalulateResonance)
            Assert.Equal("5.033 kHz", frm.lblResonantFrequency.Text)
            ' Q = X / R = 31.623 / 10 = 3.162278.
            Assert.Equal("3.162278", frm.lblQ.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ParallelResonance_1mHAnd1uFWith10Ohms_QIsROverX()
        Using frm As frmRLCcalc = StartProgram()
            EnterResonance(frm, "1", "mH", "1", "uF")
            frm.btnParallelResonance.PerformClick()
            Click(frm.btnCalulateResonance)
            Assert.Equal("5.033 kHz", frm.lblResonantFrequency.Text)
            ' Q flips to R / X = 10 / 31.623 = 0.316228, while the frequency stays the same.
            Assert.Equal("0.316228", frm.lblQ.Text)
        End Using
    End Sub

    ' FormatFrequency: kHz (above), Hz, MHz and GHz.
    <Theory>
    <InlineData("1", "H", "1", "F", "0.159 Hz")>
    <InlineData("1", "uH", "1", "pF", "159.155 MHz")>
    <InlineData("0.01", "uH", "0.01", "pF", "15.915 GHz")>
    Public Sub ResonantFrequency_IsShownInUnitsByItsSize(ByVal strL As String, ByVal strLUnits As String, ByVal strC As String, ByVal strCUnits As String, ByVal strExpected As String)
        Using frm As frmRLCcalc = StartProgram()
            EnterResonance(frm, strL, strLUnits, strC, strCUnits)
            Click(frm.btnCalulateResonance)
            ' 1 H × 1 F gives 1 / 2π = 0.159 Hz; 1 uH × 1 pF = 1e-18, root 1e-9, gives 159.155
            ' MHz; 0.01 uH × 0.01 pF = 1e-22, root 1e-11, gives 15.915 GHz.
            Assert.Equal(strExpected, frm.lblResonantFrequency.Text)
        End Using
    End Sub

#End Region

#Region "   Time constant"

    <Fact>
    Public Sub RCTimeConstant_1KilohmAnd4point7uF()
        Using frm As frmRLCcalc = StartProgram()
            frm.tabMain.SelectedTab = frm.pageTimeConstant
            Enter(frm.txtTC_R, "1", frm.cboTC_R_Units, "Kilohms")
            Enter(frm.txtTC_C, "4.7", frm.cboTC_C_Units, "uF")
            Click(frm.btnCalculateTimeConstant)
            ' τ = R × C = 1000 × 4.7e-6 = 0.0047 s; the unit sits in a separate label that starts
            ' with a space.
            Assert.Equal("4.7", frm.lblTimeConstant.Text)
            Assert.Equal(" millisec", frm.lblTimeConstantUnits.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RLTimeConstant_10mHOver100Ohms()
        Using frm As frmRLCcalc = StartProgram()
            frm.tabMain.SelectedTab = frm.pageTimeConstant
            frm.btnTimeConstantRL.PerformClick()
            Assert.True(frm.pnlTC_L.Visible)
            Assert.False(frm.pnlTC_C.Visible)
            Enter(frm.txtTC_R, "100", frm.cboTC_R_Units, "Ohms")
            Enter(frm.txtTC_L, "10", frm.cboTC_L_Units, "mH")
            Click(frm.btnCalculateTimeConstant)
            ' τ = L / R = 0.01 / 100 = 1e-4 s, shown as 100 microsec.
            Assert.Equal("100", frm.lblTimeConstant.Text)
            Assert.Equal(" microsec", frm.lblTimeConstantUnits.Text)
        End Using
    End Sub

    ' FormatTimeConstant: millisec and microsec (above), sec and nanosec.
    <Theory>
    <InlineData("2", "F", "2", " sec")>
    <InlineData("1", "pF", "0.001", " nanosec")>
    Public Sub TimeConstant_IsShownInUnitsByItsSize(ByVal strC As String, ByVal strCUnits As String, ByVal strValue As String, ByVal strUnits As String)
        Using frm As frmRLCcalc = StartProgram()
            frm.tabMain.SelectedTab = frm.pageTimeConstant
            Enter(frm.txtTC_R, "1", frm.cboTC_R_Units, "Ohms")
            Enter(frm.txtTC_C, strC, frm.cboTC_C_Units, strCUnits)
            Click(frm.btnCalculateTimeConstant)
            ' With R at 1 ohm τ equals C: 2 F gives 2 sec, and 1 pF gives 1e-12 s = 0.001 nanosec.
            Assert.Equal(strValue, frm.lblTimeConstant.Text)
            Assert.Equal(strUnits, frm.lblTimeConstantUnits.Text)
        End Using
    End Sub

#End Region

#Region "   Rules shared by the tabs"

    <Fact>
    Public Sub CalculateButtons_AreEnabledOnlyWhileTheValuesTheyNeedArePositive()
        Using frm As frmRLCcalc = StartProgram()
            ' Only the box contents decide: a blank, negative, non-numeric or zero value keeps its
            ' button disabled.
            frm.txtX_C.Text = "1"
            frm.txtX_FC.Text = ""
            frm.txtX_L.Text = "-1"
            frm.txtX_FL.Text = "1"
            frm.txtZ_F.Text = "abc"
            frm.txtRF_L.Text = "1"
            frm.txtRF_C.Text = "1"
            frm.txtTC_R.Text = "1"
            frm.txtTC_C.Text = "0"
            frm.txtTC_L.Text = "1"
            Settle()
            Assert.False(frm.btnCalculateCapacitiveReactance.Enabled)
            Assert.False(frm.btnCalculateInductiveReactance.Enabled)
            Assert.False(frm.btnCalculateImpedance.Enabled)
            Assert.True(frm.btnCalulateResonance.Enabled)           'Series needs no resistance.
            Assert.False(frm.btnCalculateTimeConstant.Enabled)      'R-C needs the capacitance.

            ' The blank and non-numeric values are fixed and the circuit types switched, so button
            ' states must follow both kinds of change.
            frm.txtX_FC.Text = "1"
            frm.txtZ_F.Text = "1"
            frm.tabMain.SelectedTab = frm.pageResonantFrequency
            frm.btnParallelResonance.PerformClick()
            frm.tabMain.SelectedTab = frm.pageTimeConstant
            frm.btnTimeConstantRL.PerformClick()
            Settle()
            Assert.True(frm.btnCalculateCapacitiveReactance.Enabled)
            Assert.True(frm.btnCalculateImpedance.Enabled)
            Assert.False(frm.btnCalulateResonance.Enabled)          'Parallel needs a resistance too.
            Assert.True(frm.btnCalculateTimeConstant.Enabled)       'R-L needs the inductance.
        End Using
    End Sub

    <Fact>
    Public Sub Results_AreClearedWhenAValueAUnitOrTheCircuitTypeChanges()
        Using frm As frmRLCcalc = StartProgram()
            ' Each section calculates, makes one change and checks that the result is gone.
            Enter(frm.txtX_C, "1", frm.cboX_C_Units, "uF")
            Enter(frm.txtX_FC, "1", frm.cboX_FC_Units, "kHz")
            Click(frm.btnCalculateCapacitiveReactance)
            frm.cboX_FC_Units.SelectedItem = "Hz"
            Assert.Equal("", frm.lblCapacitiveReactance.Text)

            EnterImpedance(frm, "100", "Ohms", "10", "")
            Click(frm.btnCalculateImpedance)
            frm.txtZ_R.Text = "200"
            Assert.Equal("", frm.lblImpedance.Text)
            ' Calculated again so the admittance has text for the switch to parallel to clear.
            Click(frm.btnCalculateImpedance)
            frm.btnParallelImpedance.PerformClick()
            Assert.Equal("", frm.lblAdmittance.Text)

            EnterResonance(frm, "1", "mH", "1", "uF")
            Click(frm.btnCalulateResonance)
            frm.btnParallelResonance.PerformClick()
            Assert.Equal("", frm.lblQ.Text)

            frm.tabMain.SelectedTab = frm.pageTimeConstant
            Enter(frm.txtTC_R, "1", frm.cboTC_R_Units, "Ohms")
            Enter(frm.txtTC_C, "1", frm.cboTC_C_Units, "F")
            Click(frm.btnCalculateTimeConstant)
            frm.cboTC_R_Units.SelectedItem = "Kilohms"
            Assert.Equal("", frm.lblTimeConstant.Text)
        End Using
    End Sub

#End Region

End Class
