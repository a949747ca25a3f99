<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(10)
        Me.Label1.Size = New System.Drawing.Size(464, 250)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Use RLC Values: check Resistance, Capacitance and Inductance for each element in the circuit and enter its value in ohms, farads or henries, as a value and a power of ten (x10). An unchecked element is left out. Enter the frequency in Hz the same way." & vbCrLf & vbCrLf & _
            "Use Z: enter the two impedances Z1 and Z2. For each, choose Enter Rectangular Coordinates to type R + jX, or Enter Polar Coordinates to type the magnitude Z and the angle Theta in degrees. Each number is a value and a power of ten (X 10)." & vbCrLf & vbCrLf & _
            "Then press the Solve button on the Series Calculations or Parallel Calculations tab. The TC and Resonance tab uses the RLC values only."
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 250)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form4"
        Me.Text = "Help: Use RLC or Z"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
