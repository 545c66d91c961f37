<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HelpAsphaltMRSG
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Label2 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(HelpAsphaltMRSG))
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(696, 272)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Consistent with asphalt industry procedures, the asphalt design equations used i" & _
            "n StreetPave are not calibrated to subgrade resilient moduli lower than 3000 psi" & _
            ". However, values less than 3000 psi can be used in StreetPave, if a base course" & _
            " is specified under the asphalt. If full-depth asphalt designs are desired, the " & _
            "user-entered subgrade resilient modulus, reliability, and/or coefficient of vari" & _
            "ation must be modified in order to obtain a design subgrade resilient modulus gr" & _
            "eater than 3,000 psi. On softer soils, a base (or subbase) course of crushed sto" & _
            "ne or other quarried material becomes a construction platform to aid asphalt comp" & _
            "action. In order to obtain the required density in the asphalt during constructi" & _
            "on, the asphalt lifts need to be placed against a material that can provide adeq" & _
            "uate support. If a specific soil has a resilient modulus lower than 3000 psi, it " & _
            "can also be improved through the use of chemical stabilization or modification a" & _
            "gents such as cement, cement kiln dust, fly ash, lime, or lime kiln dust."
        '
        'HelpAsphaltMRSG
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(792, 320)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "HelpAsphaltMRSG"
        Me.Text = "Help (Asphalt Subgrade Resilient Modulus)"
        Me.ResumeLayout(False)

    End Sub

End Class
