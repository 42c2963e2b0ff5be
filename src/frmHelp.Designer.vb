<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtHelp = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtHelp
        '
        Me.txtHelp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtHelp.Location = New System.Drawing.Point(12, 12)
        Me.txtHelp.Multiline = True
        Me.txtHelp.Name = "txtHelp"
        Me.txtHelp.ReadOnly = True
        Me.txtHelp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHelp.Size = New System.Drawing.Size(560, 400)
        Me.txtHelp.TabIndex = 0
        Me.txtHelp.TabStop = False
        Me.txtHelp.Text = "R-L-C CALCULATOR" & vbCrLf & vbCrLf & _
            "Type each value into its box and pick its units from the list beside it. " & _
            "Each Calculate button is enabled only while the values it needs are positive numbers. " & _
            "A result is cleared as soon as one of its values, one of its units or the circuit type changes." & vbCrLf & vbCrLf & _
            "REACTANCE" & vbCrLf & _
            "Capacitive Reactance needs a capacitance and its frequency; Inductive Reactance needs an inductance and its frequency. " & _
            "Each result is shown in ohms, kilohms or megohms." & vbCrLf & vbCrLf & _
            "IMPEDANCE" & vbCrLf & _
            "Click Series Circuit or Parallel Circuit; the chosen one is highlighted. " & _
            "Calculate needs only a frequency: a blank resistance, capacitance or inductance counts as 0, " & _
            "and a capacitance of 0 (series) or a resistance or inductance of 0 (parallel) leaves that part out. " & _
            "The impedance is shown in ohms, kilohms or megohms, and the admittance in nanosiemens, microsiemens, millisiemens or siemens, each with its angle in degrees." & vbCrLf & vbCrLf & _
            "RESONANT FREQUENCY & Q" & vbCrLf & _
            "Click Series Circuit or Parallel Circuit. Calculate needs an inductance and a capacitance, and for a parallel circuit a resistance too. " & _
            "The resonant frequency is shown in Hz, kHz, MHz or GHz. Q is the reactance at resonance divided by the resistance for a series circuit, " & _
            "and the resistance divided by that reactance for a parallel circuit." & vbCrLf & vbCrLf & _
            "TIME CONSTANT" & vbCrLf & _
            "Click R - C Circuit or R - L Circuit; the box for the capacitance or the inductance is shown to match. " & _
            "Calculate needs a resistance and the capacitance or inductance. The time constant is R x C or L / R, " & _
            "shown in seconds, milliseconds, microseconds or nanoseconds."
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Location = New System.Drawing.Point(452, 424)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(120, 28)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmHelp
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(584, 464)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtHelp)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHelp"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "R-L-C Calculator Help"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtHelp As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button

End Class
