<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.Label1.Size = New System.Drawing.Size(464, 290)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Rectangular coordinates give the impedance as R + jX: R is the resistance and X the reactance, both in ohms." & vbCrLf & vbCrLf & _
            "Polar coordinates give the same impedance as its magnitude Z in ohms and its phase angle Theta in degrees." & vbCrLf & vbCrLf & _
            "Each value is shown as a mantissa and a power of ten: the box before X 10 holds the mantissa and the box after it the exponent, so 4.7000 X 10 3 means 4700." & vbCrLf & vbCrLf & _
            """na"" means that the value is zero or cannot be shown as a power of ten." & vbCrLf & vbCrLf & _
            "Convert Rect to Polar reads R and X and writes Z and Theta. Convert Polar to Rect reads Z and Theta and writes R and X. You may type your own values into these boxes before converting."
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 290)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form3"
        Me.Text = "Help: Rectangular and Polar Coordinates"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
