<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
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
        Me.lblAmericanDollars = New System.Windows.Forms.Label()
        Me.txtAmericanDollars = New System.Windows.Forms.TextBox()
        Me.lblBritishPounds = New System.Windows.Forms.Label()
        Me.lblCalculatedBritishPounds = New System.Windows.Forms.Label()
        Me.lblCalculatedMexicanPesos = New System.Windows.Forms.Label()
        Me.lblMexicanPesos = New System.Windows.Forms.Label()
        Me.lblCalculatedCanadianDollars = New System.Windows.Forms.Label()
        Me.lblCanadianDollars = New System.Windows.Forms.Label()
        Me.lblCalculatedJapaneseYen = New System.Windows.Forms.Label()
        Me.lblJapaneseYen = New System.Windows.Forms.Label()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblAmericanDollars
        '
        Me.lblAmericanDollars.AutoSize = True
        Me.lblAmericanDollars.Location = New System.Drawing.Point(46, 32)
        Me.lblAmericanDollars.Name = "lblAmericanDollars"
        Me.lblAmericanDollars.Size = New System.Drawing.Size(117, 17)
        Me.lblAmericanDollars.TabIndex = 0
        Me.lblAmericanDollars.Text = "American &dollars:"
        '
        'txtAmericanDollars
        '
        Me.txtAmericanDollars.Location = New System.Drawing.Point(169, 29)
        Me.txtAmericanDollars.Name = "txtAmericanDollars"
        Me.txtAmericanDollars.Size = New System.Drawing.Size(117, 22)
        Me.txtAmericanDollars.TabIndex = 1
        '
        'lblBritishPounds
        '
        Me.lblBritishPounds.AutoSize = True
        Me.lblBritishPounds.Location = New System.Drawing.Point(46, 75)
        Me.lblBritishPounds.Name = "lblBritishPounds"
        Me.lblBritishPounds.Size = New System.Drawing.Size(102, 17)
        Me.lblBritishPounds.TabIndex = 2
        Me.lblBritishPounds.Text = "British pounds:"
        '
        'lblCalculatedBritishPounds
        '
        Me.lblCalculatedBritishPounds.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalculatedBritishPounds.Location = New System.Drawing.Point(169, 68)
        Me.lblCalculatedBritishPounds.Name = "lblCalculatedBritishPounds"
        Me.lblCalculatedBritishPounds.Size = New System.Drawing.Size(117, 31)
        Me.lblCalculatedBritishPounds.TabIndex = 3
        Me.lblCalculatedBritishPounds.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalculatedMexicanPesos
        '
        Me.lblCalculatedMexicanPesos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalculatedMexicanPesos.Location = New System.Drawing.Point(169, 109)
        Me.lblCalculatedMexicanPesos.Name = "lblCalculatedMexicanPesos"
        Me.lblCalculatedMexicanPesos.Size = New System.Drawing.Size(117, 31)
        Me.lblCalculatedMexicanPesos.TabIndex = 5
        Me.lblCalculatedMexicanPesos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMexicanPesos
        '
        Me.lblMexicanPesos.AutoSize = True
        Me.lblMexicanPesos.Location = New System.Drawing.Point(46, 116)
        Me.lblMexicanPesos.Name = "lblMexicanPesos"
        Me.lblMexicanPesos.Size = New System.Drawing.Size(105, 17)
        Me.lblMexicanPesos.TabIndex = 4
        Me.lblMexicanPesos.Text = "Mexican pesos:"
        '
        'lblCalculatedCanadianDollars
        '
        Me.lblCalculatedCanadianDollars.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalculatedCanadianDollars.Location = New System.Drawing.Point(169, 149)
        Me.lblCalculatedCanadianDollars.Name = "lblCalculatedCanadianDollars"
        Me.lblCalculatedCanadianDollars.Size = New System.Drawing.Size(117, 31)
        Me.lblCalculatedCanadianDollars.TabIndex = 7
        Me.lblCalculatedCanadianDollars.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCanadianDollars
        '
        Me.lblCanadianDollars.AutoSize = True
        Me.lblCanadianDollars.Location = New System.Drawing.Point(46, 156)
        Me.lblCanadianDollars.Name = "lblCanadianDollars"
        Me.lblCanadianDollars.Size = New System.Drawing.Size(118, 17)
        Me.lblCanadianDollars.TabIndex = 6
        Me.lblCanadianDollars.Text = "Canadian dollars:"
        '
        'lblCalculatedJapaneseYen
        '
        Me.lblCalculatedJapaneseYen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalculatedJapaneseYen.Location = New System.Drawing.Point(169, 190)
        Me.lblCalculatedJapaneseYen.Name = "lblCalculatedJapaneseYen"
        Me.lblCalculatedJapaneseYen.Size = New System.Drawing.Size(117, 31)
        Me.lblCalculatedJapaneseYen.TabIndex = 9
        Me.lblCalculatedJapaneseYen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJapaneseYen
        '
        Me.lblJapaneseYen.AutoSize = True
        Me.lblJapaneseYen.Location = New System.Drawing.Point(46, 197)
        Me.lblJapaneseYen.Name = "lblJapaneseYen"
        Me.lblJapaneseYen.Size = New System.Drawing.Size(101, 17)
        Me.lblJapaneseYen.TabIndex = 8
        Me.lblJapaneseYen.Text = "Japanese yen:"
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(76, 234)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(88, 40)
        Me.btnCalculate.TabIndex = 10
        Me.btnCalculate.Text = "&Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(170, 234)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(88, 40)
        Me.btnExit.TabIndex = 11
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 301)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.lblCalculatedJapaneseYen)
        Me.Controls.Add(Me.lblJapaneseYen)
        Me.Controls.Add(Me.lblCalculatedCanadianDollars)
        Me.Controls.Add(Me.lblCanadianDollars)
        Me.Controls.Add(Me.lblCalculatedMexicanPesos)
        Me.Controls.Add(Me.lblMexicanPesos)
        Me.Controls.Add(Me.lblCalculatedBritishPounds)
        Me.Controls.Add(Me.lblBritishPounds)
        Me.Controls.Add(Me.txtAmericanDollars)
        Me.Controls.Add(Me.lblAmericanDollars)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Currency Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblAmericanDollars As Label
    Friend WithEvents txtAmericanDollars As TextBox
    Friend WithEvents lblBritishPounds As Label
    Friend WithEvents lblCalculatedBritishPounds As Label
    Friend WithEvents lblCalculatedMexicanPesos As Label
    Friend WithEvents lblMexicanPesos As Label
    Friend WithEvents lblCalculatedCanadianDollars As Label
    Friend WithEvents lblCanadianDollars As Label
    Friend WithEvents lblCalculatedJapaneseYen As Label
    Friend WithEvents lblJapaneseYen As Label
    Friend WithEvents btnCalculate As Button
    Friend WithEvents btnExit As Button

End Class
