''' <summary>
''' A Windows Forms calculator that reads numbers and unit choices from four groups of controls
''' (reactance, impedance, resonance, time constant), scales each to base units through the
''' unit-lookup functions, computes a result and shows it through the formatting routines. Three
''' string properties hold the chosen circuit mode for the impedance, resonance and time-constant
''' groups. Setting one re-highlights its buttons and clears that group's results, and the calculate
''' handlers branch on it. Every input change clears the matching results, and a timer enables each
''' calculate button only while its required inputs are positive. Load sets default units and modes
''' and restores the saved window position; closing saves it again and runs the exit routine.
''' </summary>
Public Class frmRLCcalc

#Region "   Constant definitions"

    ''' <summary>
    ''' Mode strings shared by the three circuit-type properties, their setters, the calculate
    ''' handlers and the timer; any other value given to a setter is stored as "".
    ''' </summary>
    Const SERIES_CIRCUIT = "Series"
    Const PARALLEL_CIRCUIT = "Parallel"
    Const RC_CIRCUIT = "RC"
    Const RL_CIRCUIT = "RL"

#End Region

#Region "   Private Properties"

    ''' <summary>
    ''' The setter stores the mode, marks the selected button PaleTurquoise and the other LightGray,
    ''' then blanks all four impedance results, because they were computed for the previous mode.
    ''' </summary>
    Private Property ImpedanceCircuitType As String
        Get
            Return propZCircuitType
        End Get
        Set(ByVal value As String)
            propZCircuitType = value
            Select Case propZCircuitType
                Case SERIES_CIRCUIT
                    btnSeriesImpedance.BackColor = Color.PaleTurquoise
                    btnParallelImpedance.BackColor = Color.LightGray
                Case PARALLEL_CIRCUIT
                    btnSeriesImpedance.BackColor = Color.LightGray
                    btnParallelImpedance.BackColor = Color.PaleTurquoise
                Case Else
                    propZCircuitType = ""
                    btnSeriesImpedance.BackColor = Color.LightGray
                    btnParallelImpedance.BackColor = Color.LightGray
            End Select
            lblImpedance.Text = ""
            lblImpedanceAngle.Text = ""
            lblAdmittance.Text = ""
            lblAdmittanceAngle.Text = ""
        End Set
    End Property
    ''' <summary>
    ''' Backing store for ImpedanceCircuitType; writing it directly skips the highlighting and
    ''' result clearing.
    ''' </summary>
    Private Property propZCircuitType As String

    ''' <summary>
    ''' Same pattern as ImpedanceCircuitType, but it clears the resonant frequency and Q results.
    ''' </summary>
    Private Property ResonantCircuitType As String
        Get
            Return propFCircuitType
        End Get
        Set(ByVal value As String)
            propFCircuitType = value
            Select Case propFCircuitType
                Case SERIES_CIRCUIT
                    btnSeriesResonance.BackColor = Color.PaleTurquoise
                    btnParallelResonance.BackColor = Color.LightGray
                Case PARALLEL_CIRCUIT
                    btnSeriesResonance.BackColor = Color.LightGray
                    btnParallelResonance.BackColor = Color.PaleTurquoise
                Case Else
                    ' Any unknown value is stored as "", as for the impedance circuit type.
                    propFCircuitType = ""
                    btnSeriesResonance.BackColor = Color.LightGray
                    btnParallelResonance.BackColor = Color.LightGray
            End Select
            lblResonantFrequency.Text = ""
            lblQ.Text = ""
        End Set
    End Property
    Private Property propFCircuitType As String

    ''' <summary>
    ''' Besides highlighting, the setter shows only the capacitor or the inductor input panel,
    ''' matching the one component the chosen formula uses; an unknown mode hides both.
    ''' </summary>
    Private Property TimeConstantType As String
        Get
            Return propTCtype
        End Get
        Set(ByVal value As String)
            propTCtype = value
            Select Case propTCtype
                Case RC_CIRCUIT
                    btnTimeConstantRC.BackColor = Color.PaleTurquoise
                    btnTimeConstantRL.BackColor = Color.LightGray
                    pnlTC_C.Visible = True
                    pnlTC_L.Visible = False
                Case RL_CIRCUIT
                    btnTimeConstantRC.BackColor = Color.LightGray
                    btnTimeConstantRL.BackColor = Color.PaleTurquoise
                    pnlTC_C.Visible = False
                    pnlTC_L.Visible = True
                Case Else
                    propTCtype = ""
                    btnTimeConstantRC.BackColor = Color.LightGray
                    btnTimeConstantRL.BackColor = Color.LightGray
                    pnlTC_C.Visible = False
                    pnlTC_L.Visible = False
            End Select
            lblTimeConstant.Text = ""
            lblTimeConstantUnits.Text = ""
        End Set
    End Property
    Private Property propTCtype As String

#End Region

#Region "   Form Event Handlers"

    Private Sub frmRLCcalc_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' The save and exit run only when ExitInProgress is False, so the exit process does not
        ' run a second time.
        If Not ExitInProgress Then
            'Form hasn't been closing...need to run the application exit process.
            Me.WindowState = FormWindowState.Normal           'if minimized, restore it.
            My.Settings.WindowPosition = Me.Location
            My.Settings.Save()
            ExitProgram(True)     'Run the application exit process.  Force exit.
        End If
    End Sub

    ''' <summary>
    ''' Order matters: unit combos get a valid selection before the modes are set, and the splash
    ''' screen stays up until the saved position has been applied.
    ''' </summary>
    Private Sub frmRLCcalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Form Load Event Handler.

        InitASCII()                         'Initialize the ASCII character set definitions.

        InitializeProgramInfo(3)            'Initialize the program info record.
        DisplayDonationScreen(True, True)
        'Initialize the program title and the window title bar.

        frmSplash.Display("R-L-C Calculator", "Version " & MyVersion, "Quality Software by " & vbCrLf & "FenriVia Services, LLC", MyCopyright, 5, False, True)


        '*********************************************************
        'Add your form's initialization code here...
        '*********************************************************

        cboX_FC_Units.SelectedIndex = 0
        ' Each unit combo starts on its first entry, because the unit functions turn blank or
        ' unlisted text into a factor of 0.
        cboX_FL_Units.SelectedIndex = 0
        cboX_C_Units.SelectedIndex = 0
        cboX_L_Units.SelectedIndex = 0


        cboZ_R_Units.SelectedIndex = 0
        cboZ_F_Units.SelectedIndex = 0
        cboZ_C_Units.SelectedIndex = 0
        cboZ_L_Units.SelectedIndex = 0

        cboRF_R_Units.SelectedIndex = 0
        cboRF_C_Units.SelectedIndex = 0
        cboRF_L_Units.SelectedIndex = 0

        cboTC_R_Units.SelectedIndex = 0
        cboTC_L_Units.SelectedIndex = 0
        cboTC_C_Units.SelectedIndex = 0

        ' Going through the property setters also highlights the default buttons and blanks the
        ' result labels.
        Me.ImpedanceCircuitType = SERIES_CIRCUIT
        Me.ResonantCircuitType = SERIES_CIRCUIT
        Me.TimeConstantType = RC_CIRCUIT

        Me.Location = My.Settings.WindowPosition
        frmSplash.Close()
    End Sub

#End Region

#Region "   Miscellaneous Event Handlers"

#Region "   Reactance Tab Event Handlers"

    ''' <summary>
    ''' X_C = 1/(2πFC); for example 1 uF at 1 kHz gives 1/(2π × 1000 × 0.000001) ≈ 159.155 ohms.
    ''' </summary>
    Private Sub btnCalculateCapacitiveReactance_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCalculateCapacitiveReactance.Click
        Dim X_C, C, F As Double

        C = Val(txtX_C.Text) * CapacitanceUnits(cboX_C_Units.Text)

        F = Val(txtX_FC.Text) * FrequencyUnits(cboX_FC_Units.Text)

        ' The timer enables this button only while both text boxes hold positive numbers, so the
        ' product in the denominator is normally above zero.
        X_C = 1 / (2 * Math.PI * F * C)
        lblCapacitiveReactance.Text = FormatImpedance(X_C)
    End Sub

    ''' <summary>
    ''' X_L = 2πFL; for example 10 mH at 1 kHz gives 2π × 1000 × 0.01 ≈ 62.832 ohms.
    ''' </summary>
    Private Sub btnCalculateInductiveReactance_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCalculateInductiveReactance.Click
        Dim X_L, L, F As Double

        L = Val(txtX_L.Text) * InductanceUnits(cboX_L_Units.Text)
        F = Val(txtX_FL.Text) * FrequencyUnits(cboX_FL_Units.Text)
        X_L = 2 * Math.PI * F * L
        lblInductiveReactance.Text = FormatImpedance(X_L)
    End Sub

    ''' <summary>
    ''' Any edit to either input or its units blanks the reactance, so a shown value belongs to the
    ''' current inputs.
    ''' </summary>
    Private Sub C_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtX_C.TextChanged, cboX_C_Units.SelectedIndexChanged, txtX_FC.TextChanged, cboX_FC_Units.SelectedIndexChanged
        lblCapacitiveReactance.Text = ""
    End Sub

    Private Sub L_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtX_L.TextChanged, cboX_L_Units.SelectedIndexChanged, txtX_FL.TextChanged, cboX_FL_Units.SelectedIndexChanged
        lblInductiveReactance.Text = ""
    End Sub

#End Region

#Region "   Impedance Tab Event Handlers"

    ''' <summary>
    ''' Scales the four inputs to ohms, hertz, henries and farads, then passes them to the series or
    ''' parallel routine, which returns magnitude and angle for both impedance and admittance
    ''' through ByRef arguments.
    ''' </summary>
    Private Sub btnCalculateImpedance_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCalculateImpedance.Click
        Dim Z_R, Z_C, Z_L, Z_F, Z, Za, Y, Ya As Double


        Z_R = Val(txtZ_R.Text) * ResistanceUnits(cboZ_R_Units.Text)

        Z_F = Val(txtZ_F.Text) * FrequencyUnits(cboZ_F_Units.Text)

        Z_L = Val(txtZ_L.Text) * InductanceUnits(cboZ_L_Units.Text)

        Z_C = Val(txtZ_C.Text) * CapacitanceUnits(cboZ_C_Units.Text)

        ' Neither branch runs when the mode is "", and then all four outputs keep their default of
        ' 0.
        Select Case Me.ImpedanceCircuitType
            Case SERIES_CIRCUIT
                CalculateSeriesImpedance(Z_F, Z_R, Z_L, Z_C, Z, Za, Y, Ya)
            Case PARALLEL_CIRCUIT
                CalculateParallelImpedance(Z_F, Z_R, Z_L, Z_C, Z, Za, Y, Ya)
        End Select
        lblImpedance.Text = FormatImpedance(Z)
        ' Angles are shown to one decimal place, for example 32.14 becomes "32.1 degrees".
        lblImpedanceAngle.Text = Format(Za, "0.0") & " degrees"
        lblAdmittance.Text = FormatAdmittance(Y)
        lblAdmittanceAngle.Text = Format(Ya, "0.0") & " degrees"
    End Sub

    Private Sub btnSeriesImpedance_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSeriesImpedance.Click
        Me.ImpedanceCircuitType = SERIES_CIRCUIT
    End Sub

    Private Sub btnParallelImpedance_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnParallelImpedance.Click
        Me.ImpedanceCircuitType = PARALLEL_CIRCUIT
    End Sub

    Private Sub Z_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZ_R.TextChanged, cboZ_R_Units.SelectedIndexChanged, txtZ_F.TextChanged, cboZ_F_Units.SelectedIndexChanged, txtZ_C.TextChanged, cboZ_C_Units.SelectedIndexChanged, txtZ_L.TextChanged, cboZ_L_Units.SelectedIndexChanged
        Me.lblImpedance.Text = ""
        Me.lblImpedanceAngle.Text = ""
        Me.lblAdmittance.Text = ""
        Me.lblAdmittanceAngle.Text = ""
    End Sub

#End Region

#Region "   Resonant Frequency Tab Event Handlers"

    ''' <summary>
    ''' Resonance is F = 1/(2π√(LC)); for example 1 mH and 1 uF give √(1e-9) ≈ 3.162e-5 and F ≈
    ''' 5,033 Hz, shown as "5.033 kHz".
    ''' </summary>
    Private Sub btnCalulateResonance_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCalulateResonance.Click
        Dim L, C, R, F, Q As Double

        R = Val(txtRF_R.Text) * ResistanceUnits(cboRF_R_Units.Text)
        L = Val(txtRF_L.Text) * InductanceUnits(cboRF_L_Units.Text)
        C = Val(txtRF_C.Text) * CapacitanceUnits(cboRF_C_Units.Text)
        F = 1 / (2 * Math.PI * Math.Sqrt(L * C))
        ' At resonance this reactance equals √(L/C), about 31.62 ohms in the example above.
        Dim X As Double = 2 * Math.PI * F * L
        Select Case Me.ResonantCircuitType
            Case SERIES_CIRCUIT
                ' Series Q is reactance over resistance: 31.62 / 10 ohms gives about 3.162.
                Q = X / R
            Case PARALLEL_CIRCUIT
                ' Parallel Q is the inverse ratio: 10 / 31.62 gives about 0.316.
                Q = R / X
        End Select
        lblResonantFrequency.Text = FormatFrequency(F)
        lblQ.Text = Format(Q, "#,##0.######")

    End Sub

    Private Sub btnSeriesResonance_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSeriesResonance.Click
        ResonantCircuitType = SERIES_CIRCUIT
    End Sub

    Private Sub btnParallelResonance_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnParallelResonance.Click
        ResonantCircuitType = PARALLEL_CIRCUIT
    End Sub

    Private Sub RF_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRF_R.TextChanged, cboRF_R_Units.SelectedIndexChanged, txtRF_L.TextChanged, cboRF_L_Units.SelectedIndexChanged, txtRF_C.TextChanged, cboRF_C_Units.SelectedIndexChanged
        lblResonantFrequency.Text = ""
        lblQ.Text = ""
    End Sub

#End Region

#Region "   Time Constant Tab Event Handlers"

    Private Sub btnTimeConstantRC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTimeConstantRC.Click
        TimeConstantType = RC_CIRCUIT
    End Sub

    Private Sub btnTimeConstantRL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTimeConstantRL.Click
        TimeConstantType = RL_CIRCUIT
    End Sub

    ''' <summary>
    ''' For example 10 kilohms and 1 uF in RC mode give T = 0.01 s, shown as "10" with " millisec".
    ''' </summary>
    Private Sub btnCalculateTimeConstant_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCalculateTimeConstant.Click
        Dim R, C, L, T As Double

        R = Val(txtTC_R.Text) * ResistanceUnits(cboTC_R_Units.Text)

        C = Val(txtTC_C.Text) * CapacitanceUnits(cboTC_C_Units.Text)

        L = Val(txtTC_L.Text) * InductanceUnits(cboTC_L_Units.Text)

        Select Case Me.TimeConstantType
            Case RC_CIRCUIT
                T = R * C
            Case RL_CIRCUIT
                If R > 0 Then
                    T = L / R
                Else
                    ' −1 marks a result that cannot be computed; the check below turns any
                    ' negative value into blank labels.
                    T = -1
                End If
            Case Else
                T = -1
        End Select
        If T < 0 Then
            lblTimeConstant.Text = ""
            lblTimeConstantUnits.Text = ""
        Else
            ' The two label Text properties are passed ByRef, so Visual Basic copies the formatted
            ' value and units back into the labels after the call.
            FormatTimeConstant(T, lblTimeConstant.Text, lblTimeConstantUnits.Text)
        End If
    End Sub

    Private Sub TC_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTC_R.TextChanged, cboTC_R_Units.SelectedIndexChanged, txtTC_L.TextChanged, cboTC_L_Units.SelectedIndexChanged, txtTC_C.TextChanged, cboTC_C_Units.SelectedIndexChanged
        lblTimeConstant.Text = ""
        lblTimeConstantUnits.Text = ""
    End Sub

    ''' <summary>
    ''' Runs on every timer tick and re-evaluates which calculate buttons may be pressed from the
    ''' current text, treating non-numeric text as 0 through Val.
    ''' </summary>
    Private Sub tmrMain_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrMain.Tick
        btnCalculateCapacitiveReactance.Enabled = ((Val(txtX_C.Text) > 0) And (Val(txtX_FC.Text) > 0))
        btnCalculateInductiveReactance.Enabled = ((Val(txtX_L.Text) > 0) And (Val(txtX_FL.Text) > 0))
        Select Case ImpedanceCircuitType
            Case SERIES_CIRCUIT
                ' Only frequency is required here; R, L and C may be left at 0, which the
                ' impedance routines treat as a missing component.
                btnCalculateImpedance.Enabled = ((Val(txtZ_F.Text) > 0))
            Case PARALLEL_CIRCUIT
                btnCalculateImpedance.Enabled = ((Val(txtZ_F.Text) > 0))
        End Select
        Select Case ResonantCircuitType
            Case SERIES_CIRCUIT
                btnCalulateResonance.Enabled = ((Val(txtRF_L.Text) > 0) And (Val(txtRF_C.Text) > 0))
            Case PARALLEL_CIRCUIT
                ' Parallel mode also requires a resistance, because Q = R/X there.
                btnCalulateResonance.Enabled = ((Val(txtRF_L.Text) > 0) And (Val(txtRF_C.Text) > 0) And (Val(txtRF_R.Text) > 0))
        End Select
        Select Case TimeConstantType
            Case RC_CIRCUIT
                btnCalculateTimeConstant.Enabled = ((Val(txtTC_R.Text) > 0) And (Val(txtTC_C.Text) > 0))
            Case RL_CIRCUIT
                btnCalculateTimeConstant.Enabled = ((Val(txtTC_R.Text) > 0) And (Val(txtTC_L.Text) > 0))
        End Select
    End Sub

#End Region

#End Region

#Region "    Private Subroutines and Functions"

#Region "   Capacitance Units"

    ''' <summary>
    ''' Returns the factor that turns a value in the chosen unit into farads; unlisted text gives 0,
    ''' which makes the scaled capacitance 0.
    ''' </summary>
    Private Function CapacitanceUnits(ByVal strUnits As String) As Double

        Select Case strUnits
            Case "pF"
                Return 0.000000000001
            Case "uF"
                Return 0.000001
            Case "F"
                Return 1
        End Select
        Return 0
    End Function
#End Region

#Region "   Formatting Routines"

    ''' <summary>
    ''' Picks the largest unit that keeps the number at least 1 where possible; for example 0.0025 S
    ''' fails the first two tests and gives "2.5 millisiemens".
    ''' </summary>
    Private Function FormatAdmittance(ByVal Y As Double) As String
        Select Case Y

            Case Is < 0.000001
                Return Format(Y * 1000000000, "0.###") & " nanosiemens"
            Case Is < 0.001
                Return Format(Y * 1000000, "0.###") & " microsiemens"
            Case Is < 1
                Return Format(Y * 1000, "0.###") & " millisiemens"
            Case Else
                Return Format(Y, "#,##0.###") & " siemens"

        End Select


    End Function

    ''' <summary>
    ''' Case ranges are tested in order, so a boundary value goes to the first match: exactly
    ''' 1,000,000 Hz falls in the kHz range and shows as "1,000 kHz".
    ''' </summary>
    Private Function FormatFrequency(ByVal F As Double) As String

        Select Case F
            Case Is < 1000
                Return Format(F, "#,##0.###") & " Hz"
            Case 1000 To 1000000
                Return Format(F / 1000, "#,##0.###") & " kHz"
            Case 1000000 To 1000000000
                Return Format(F / 1000000, "#,##0.###") & " MHz"
            Case Else
                Return Format(F / 1000000000, "#,##0.###") & " GHz"
        End Select

    End Function


    ''' <summary>
    ''' For example 4700 ohms is not below 1000 but is below 1,000,000, so it shows as "4.7
    ''' kilohms".
    ''' </summary>
    Private Function FormatImpedance(ByVal Z As Double) As String

        Select Case Z
            Case Is < 1000
                Return Format(Z, "0.###") & " ohms"
            Case Is < 1000000
                Return Format(Z / 1000, "0.###") & " kilohms"
            Case Else
                Return Format(Z / 1000000, "#,##0.###") & " megohms"

        End Select

    End Function


#End Region

#Region "   Frequency Units"

    ''' <summary>
    ''' Factor from the chosen unit to hertz; unlisted text gives 0.
    ''' </summary>
    Private Function FrequencyUnits(ByVal strUnits As String) As Double

        Select Case strUnits
            Case "Hz"
                Return 1
            Case "kHz"
                Return 1000
            Case "MHz"
                Return 1000000
            Case "GHz"
                Return 1000000000
        End Select
        Return 0

    End Function
#End Region

#Region "   Inductance Units"

    ''' <summary>
    ''' Factor from the chosen unit to henries; unlisted text gives 0.
    ''' </summary>
    Private Function InductanceUnits(ByVal strUnits As String) As Double

        Select Case strUnits
            Case "uH"
                Return 0.000001
            Case "mH"
                Return 0.001
            Case "H"
                Return 1
        End Select
        Return 0
    End Function
#End Region

#Region "   Resistance Units"

    ''' <summary>
    ''' Factor from the chosen unit to ohms; unlisted text gives 0.
    ''' </summary>
    Private Function ResistanceUnits(ByVal strUnits As String) As Double


        Select Case strUnits
            Case "Ohms"
                Return 1
            Case "Kilohms"
                Return 1000
            Case "Megohms"
                Return 1000000
        End Select
        Return 0
    End Function

#End Region

#Region "   Calculation Routines"

    ''' <summary>
    ''' Adds branch admittances: conductance 1/R, capacitive susceptance +2πFC and inductive
    ''' susceptance −1/(2πFL); impedance is the reciprocal magnitude with the angle negated. For
    ''' example R = 100, C = 1 uF, L = 0 at 1 kHz give Y ≈ 11.81 millisiemens at 32.1 degrees and Z
    ''' ≈ 84.67 ohms at −32.1 degrees.
    ''' </summary>
    Private Sub CalculateParallelImpedance(ByVal F As Double, ByVal R As Double, ByVal L As Double, ByVal C As Double, ByRef Z As Double, ByRef Za As Double, ByRef Y As Double, ByRef Ya As Double)
        Dim Yr, Yl, Yc, Yx As Double

        ' A resistance of 0 (left blank) leaves the resistor branch out, as for the inductor below.
        If R = 0 Then
            Yr = 0
        Else
            Yr = 1 / R
        End If
        ' A capacitance of 0 gives a susceptance of 0 with no division, so no test is needed here.
        Yc = 2 * Math.PI * F * C
        If L = 0 Then
            Yl = 0
        Else
            Yl = -1 / (2 * Math.PI * F * L)
        End If
        Yx = Yc + Yl
        Y = Math.Sqrt((Yr ^ 2) + (Yx ^ 2))
        ' With Yr = 0 and Yx not 0, the division gives a signed infinity and Math.Atan returns
        ' ±π/2, so the angle is ±90 degrees.
        Ya = ((180 * Math.Atan(Yx / Yr)) / Math.PI)

        Z = 1 / Y
        Za = -Ya
    End Sub
    ''' <summary>
    ''' Adds reactances XL = 2πFL and XC = −1/(2πFC) and combines them with R as magnitude and
    ''' angle; admittance is the reciprocal with the angle negated. For example R = 100, L = 10 mH,
    ''' C = 0 at 1 kHz give Z ≈ 118.1 ohms at 32.1 degrees and Y ≈ 8.467 millisiemens.
    ''' </summary>
    Private Sub CalculateSeriesImpedance(ByVal F As Double, ByVal R As Double, ByVal L As Double, ByVal C As Double, ByRef Z As Double, ByRef Za As Double, ByRef Y As Double, ByRef Ya As Double)
        Dim Xl, Xc, Xx As Double

        ' A capacitance of 0 (left blank) adds no reactance instead of dividing by zero.
        If C = 0 Then
            Xc = 0
        Else
            Xc = -1 / (2 * Math.PI * F * C)
        End If
        Xl = (2 * Math.PI * F * L)
        Xx = Xl + Xc
        Z = Math.Sqrt((R ^ 2) + (Xx ^ 2))
        Za = ((180 * Math.Atan(Xx / R)) / Math.PI)

        Y = 1 / Z
        Ya = -Za
    End Sub

#End Region

#Region "   Time Constant Format Routine"

    ''' <summary>
    ''' Picks seconds, milliseconds, microseconds or nanoseconds by size and scales to match; for
    ''' example 0.0000025 fails the first two tests and gives "2.5" with " microsec".
    ''' </summary>
    Private Sub FormatTimeConstant(ByVal TC As Double, ByRef strValue As String, ByRef strUnits As String)

        Select Case TC
            Case Is >= 1
                strValue = Format(TC, "#,##0.###")
                strUnits = " sec"
            Case Is >= 0.001
                strValue = Format(TC * 1000, "#,##0.###")
                strUnits = " millisec"
            Case Is >= 0.000001
                strValue = Format(TC * 1000000, "#,##0.###")
                strUnits = " microsec"
            Case Else
                strValue = Format(TC * 1000000000, "#,##0.###")
                strUnits = " nanosec"
        End Select

    End Sub


#End Region

#End Region

#Region "   Menu Event Handlers"

    Private Sub mnuAbout_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuAbout.Click

        frmAboutWithDonations.ShowDialog()
    End Sub

    Private Sub mnuDonate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuDonate.Click
        GoToDonationPage()
    End Sub

    Private Sub mnuExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuExit.Click
        ' Closing raises FormClosing, which saves the window position and runs the exit process.
        Me.Close()
    End Sub

    Private Sub mnuHelp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuHelp.Click
        frmHelp.ShowDialog()
    End Sub

#End Region
End Class
