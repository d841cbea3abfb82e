Partial Class form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblSentence As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblFirst As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtIn = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblSentence = New System.Windows.Forms.Label()
        Me.lblFirst = New System.Windows.Forms.Label()
        Me.lblLast = New System.Windows.Forms.Label()
        Me.lblMiddle = New System.Windows.Forms.Label()
        Me.lblNumber = New System.Windows.Forms.Label()
        Me.lblUC = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtIn
        '
        Me.txtIn.Location = New System.Drawing.Point(24, 56)
        Me.txtIn.Name = "txtIn"
        Me.txtIn.Size = New System.Drawing.Size(328, 29)
        Me.txtIn.TabIndex = 0
        Me.txtIn.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(216, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Enter a character string:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(424, 56)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 32)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Analyze it!"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Number of letters"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(24, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 23)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "first letter"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(24, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 23)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Last letter"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(24, 208)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 23)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Middle letter"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(24, 240)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 23)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Upper case"
        '
        'lblSentence
        '
        Me.lblSentence.BackColor = System.Drawing.SystemColors.Control
        Me.lblSentence.Location = New System.Drawing.Point(24, 288)
        Me.lblSentence.Name = "lblSentence"
        Me.lblSentence.Size = New System.Drawing.Size(496, 56)
        Me.lblSentence.TabIndex = 8
        '
        'lblFirst
        '
        Me.lblFirst.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblFirst.Location = New System.Drawing.Point(176, 144)
        Me.lblFirst.Name = "lblFirst"
        Me.lblFirst.Size = New System.Drawing.Size(40, 23)
        Me.lblFirst.TabIndex = 9
        '
        'lblLast
        '
        Me.lblLast.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblLast.Location = New System.Drawing.Point(176, 176)
        Me.lblLast.Name = "lblLast"
        Me.lblLast.Size = New System.Drawing.Size(40, 23)
        Me.lblLast.TabIndex = 10
        '
        'lblMiddle
        '
        Me.lblMiddle.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblMiddle.Location = New System.Drawing.Point(176, 208)
        Me.lblMiddle.Name = "lblMiddle"
        Me.lblMiddle.Size = New System.Drawing.Size(40, 23)
        Me.lblMiddle.TabIndex = 11
        '
        'lblNumber
        '
        Me.lblNumber.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblNumber.Location = New System.Drawing.Point(176, 112)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Size = New System.Drawing.Size(40, 23)
        Me.lblNumber.TabIndex = 12
        '
        'lblUC
        '
        Me.lblUC.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblUC.Location = New System.Drawing.Point(160, 240)
        Me.lblUC.Name = "lblUC"
        Me.lblUC.Size = New System.Drawing.Size(368, 23)
        Me.lblUC.TabIndex = 13
        '
        'form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(9, 22)
        Me.ClientSize = New System.Drawing.Size(552, 365)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblUC, Me.lblNumber, Me.lblMiddle, Me.lblLast, Me.lblFirst, Me.lblSentence, Me.Label6, Me.Label5, Me.Label4, Me.Label3, Me.Label2, Me.Button1, Me.Label1, Me.txtIn})
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "form1"
        Me.Text = "String functions"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblNumber As System.Windows.Forms.Label
    Friend WithEvents lblMiddle As System.Windows.Forms.Label
    Friend WithEvents lblLast As System.Windows.Forms.Label
    Friend WithEvents lblUC As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtIn As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
