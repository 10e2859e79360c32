<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.gbxNumbers = New System.Windows.Forms.GroupBox()
        Me.lblRow2Label = New System.Windows.Forms.Label()
        Me.lblRow3Label = New System.Windows.Forms.Label()
        Me.lblRow4Label = New System.Windows.Forms.Label()
        Me.lblRow5Label = New System.Windows.Forms.Label()
        Me.lblRow1Label = New System.Windows.Forms.Label()
        Me.lbl5e = New System.Windows.Forms.Label()
        Me.lbl5d = New System.Windows.Forms.Label()
        Me.lbl5c = New System.Windows.Forms.Label()
        Me.lbl5b = New System.Windows.Forms.Label()
        Me.lbl5a = New System.Windows.Forms.Label()
        Me.lbl4e = New System.Windows.Forms.Label()
        Me.lbl4d = New System.Windows.Forms.Label()
        Me.lbl4c = New System.Windows.Forms.Label()
        Me.lbl4b = New System.Windows.Forms.Label()
        Me.lbl4a = New System.Windows.Forms.Label()
        Me.lbl3e = New System.Windows.Forms.Label()
        Me.lbl3d = New System.Windows.Forms.Label()
        Me.lbl3c = New System.Windows.Forms.Label()
        Me.lbl3b = New System.Windows.Forms.Label()
        Me.lbl3a = New System.Windows.Forms.Label()
        Me.lbl2e = New System.Windows.Forms.Label()
        Me.lbl2d = New System.Windows.Forms.Label()
        Me.lbl2c = New System.Windows.Forms.Label()
        Me.lbl2b = New System.Windows.Forms.Label()
        Me.lbl2a = New System.Windows.Forms.Label()
        Me.lbl1e = New System.Windows.Forms.Label()
        Me.lbl1d = New System.Windows.Forms.Label()
        Me.lbl1c = New System.Windows.Forms.Label()
        Me.lbl1b = New System.Windows.Forms.Label()
        Me.lbl1a = New System.Windows.Forms.Label()
        Me.gbxActions = New System.Windows.Forms.GroupBox()
        Me.btnAnswers = New System.Windows.Forms.Button()
        Me.btnEnd = New System.Windows.Forms.Button()
        Me.gbxSettings = New System.Windows.Forms.GroupBox()
        Me.rbnSquares = New System.Windows.Forms.RadioButton()
        Me.rbnTriangles = New System.Windows.Forms.RadioButton()
        Me.rbnPrimes = New System.Windows.Forms.RadioButton()
        Me.rbnFactors = New System.Windows.Forms.RadioButton()
        Me.rbnMultiples = New System.Windows.Forms.RadioButton()
        Me.lblLevelLabel = New System.Windows.Forms.Label()
        Me.lblLevel = New System.Windows.Forms.Label()
        Me.hsbLevel = New System.Windows.Forms.HScrollBar()
        Me.gbxAnswers = New System.Windows.Forms.GroupBox()
        Me.lblAnswer3 = New System.Windows.Forms.Label()
        Me.lblAnswer5 = New System.Windows.Forms.Label()
        Me.lblAnswer2 = New System.Windows.Forms.Label()
        Me.lblAnswer4 = New System.Windows.Forms.Label()
        Me.lblAnswer1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gbxNumbers.SuspendLayout()
        Me.gbxActions.SuspendLayout()
        Me.gbxSettings.SuspendLayout()
        Me.gbxAnswers.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbxNumbers
        '
        Me.gbxNumbers.BackColor = System.Drawing.Color.Black
        Me.gbxNumbers.Controls.Add(Me.lblRow2Label)
        Me.gbxNumbers.Controls.Add(Me.lblRow3Label)
        Me.gbxNumbers.Controls.Add(Me.lblRow4Label)
        Me.gbxNumbers.Controls.Add(Me.lblRow5Label)
        Me.gbxNumbers.Controls.Add(Me.lblRow1Label)
        Me.gbxNumbers.Controls.Add(Me.lbl5e)
        Me.gbxNumbers.Controls.Add(Me.lbl5d)
        Me.gbxNumbers.Controls.Add(Me.lbl5c)
        Me.gbxNumbers.Controls.Add(Me.lbl5b)
        Me.gbxNumbers.Controls.Add(Me.lbl5a)
        Me.gbxNumbers.Controls.Add(Me.lbl4e)
        Me.gbxNumbers.Controls.Add(Me.lbl4d)
        Me.gbxNumbers.Controls.Add(Me.lbl4c)
        Me.gbxNumbers.Controls.Add(Me.lbl4b)
        Me.gbxNumbers.Controls.Add(Me.lbl4a)
        Me.gbxNumbers.Controls.Add(Me.lbl3e)
        Me.gbxNumbers.Controls.Add(Me.lbl3d)
        Me.gbxNumbers.Controls.Add(Me.lbl3c)
        Me.gbxNumbers.Controls.Add(Me.lbl3b)
        Me.gbxNumbers.Controls.Add(Me.lbl3a)
        Me.gbxNumbers.Controls.Add(Me.lbl2e)
        Me.gbxNumbers.Controls.Add(Me.lbl2d)
        Me.gbxNumbers.Controls.Add(Me.lbl2c)
        Me.gbxNumbers.Controls.Add(Me.lbl2b)
        Me.gbxNumbers.Controls.Add(Me.lbl2a)
        Me.gbxNumbers.Controls.Add(Me.lbl1e)
        Me.gbxNumbers.Controls.Add(Me.lbl1d)
        Me.gbxNumbers.Controls.Add(Me.lbl1c)
        Me.gbxNumbers.Controls.Add(Me.lbl1b)
        Me.gbxNumbers.Controls.Add(Me.lbl1a)
        Me.gbxNumbers.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxNumbers.ForeColor = System.Drawing.Color.Yellow
        Me.gbxNumbers.Location = New System.Drawing.Point(23, 12)
        Me.gbxNumbers.Name = "gbxNumbers"
        Me.gbxNumbers.Size = New System.Drawing.Size(956, 485)
        Me.gbxNumbers.TabIndex = 0
        Me.gbxNumbers.TabStop = False
        Me.gbxNumbers.Text = "Numbers"
        '
        'lblRow2Label
        '
        Me.lblRow2Label.AutoSize = True
        Me.lblRow2Label.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow2Label.Location = New System.Drawing.Point(6, 134)
        Me.lblRow2Label.Name = "lblRow2Label"
        Me.lblRow2Label.Size = New System.Drawing.Size(58, 67)
        Me.lblRow2Label.TabIndex = 29
        Me.lblRow2Label.Tag = "26"
        Me.lblRow2Label.Text = "2"
        '
        'lblRow3Label
        '
        Me.lblRow3Label.AutoSize = True
        Me.lblRow3Label.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow3Label.Location = New System.Drawing.Point(6, 221)
        Me.lblRow3Label.Name = "lblRow3Label"
        Me.lblRow3Label.Size = New System.Drawing.Size(58, 67)
        Me.lblRow3Label.TabIndex = 28
        Me.lblRow3Label.Tag = "36"
        Me.lblRow3Label.Text = "3"
        '
        'lblRow4Label
        '
        Me.lblRow4Label.AutoSize = True
        Me.lblRow4Label.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow4Label.Location = New System.Drawing.Point(6, 307)
        Me.lblRow4Label.Name = "lblRow4Label"
        Me.lblRow4Label.Size = New System.Drawing.Size(58, 67)
        Me.lblRow4Label.TabIndex = 27
        Me.lblRow4Label.Tag = "46"
        Me.lblRow4Label.Text = "4"
        '
        'lblRow5Label
        '
        Me.lblRow5Label.AutoSize = True
        Me.lblRow5Label.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow5Label.Location = New System.Drawing.Point(6, 391)
        Me.lblRow5Label.Name = "lblRow5Label"
        Me.lblRow5Label.Size = New System.Drawing.Size(58, 67)
        Me.lblRow5Label.TabIndex = 26
        Me.lblRow5Label.Tag = "56"
        Me.lblRow5Label.Text = "5"
        '
        'lblRow1Label
        '
        Me.lblRow1Label.AutoSize = True
        Me.lblRow1Label.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow1Label.Location = New System.Drawing.Point(6, 51)
        Me.lblRow1Label.Name = "lblRow1Label"
        Me.lblRow1Label.Size = New System.Drawing.Size(51, 67)
        Me.lblRow1Label.TabIndex = 25
        Me.lblRow1Label.Tag = "16"
        Me.lblRow1Label.Text = "1"
        '
        'lbl5e
        '
        Me.lbl5e.BackColor = System.Drawing.Color.Yellow
        Me.lbl5e.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5e.ForeColor = System.Drawing.Color.Black
        Me.lbl5e.Location = New System.Drawing.Point(775, 391)
        Me.lbl5e.Name = "lbl5e"
        Me.lbl5e.Size = New System.Drawing.Size(160, 67)
        Me.lbl5e.TabIndex = 24
        Me.lbl5e.Tag = "55"
        Me.lbl5e.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl5d
        '
        Me.lbl5d.BackColor = System.Drawing.Color.Yellow
        Me.lbl5d.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5d.ForeColor = System.Drawing.Color.Black
        Me.lbl5d.Location = New System.Drawing.Point(596, 391)
        Me.lbl5d.Name = "lbl5d"
        Me.lbl5d.Size = New System.Drawing.Size(160, 67)
        Me.lbl5d.TabIndex = 23
        Me.lbl5d.Tag = "54"
        Me.lbl5d.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl5c
        '
        Me.lbl5c.BackColor = System.Drawing.Color.Yellow
        Me.lbl5c.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5c.ForeColor = System.Drawing.Color.Black
        Me.lbl5c.Location = New System.Drawing.Point(413, 391)
        Me.lbl5c.Name = "lbl5c"
        Me.lbl5c.Size = New System.Drawing.Size(160, 67)
        Me.lbl5c.TabIndex = 22
        Me.lbl5c.Tag = "53"
        Me.lbl5c.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl5b
        '
        Me.lbl5b.BackColor = System.Drawing.Color.Yellow
        Me.lbl5b.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5b.ForeColor = System.Drawing.Color.Black
        Me.lbl5b.Location = New System.Drawing.Point(238, 391)
        Me.lbl5b.Name = "lbl5b"
        Me.lbl5b.Size = New System.Drawing.Size(160, 67)
        Me.lbl5b.TabIndex = 21
        Me.lbl5b.Tag = "52"
        Me.lbl5b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl5a
        '
        Me.lbl5a.BackColor = System.Drawing.Color.Yellow
        Me.lbl5a.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5a.ForeColor = System.Drawing.Color.Black
        Me.lbl5a.Location = New System.Drawing.Point(59, 391)
        Me.lbl5a.Name = "lbl5a"
        Me.lbl5a.Size = New System.Drawing.Size(160, 67)
        Me.lbl5a.TabIndex = 20
        Me.lbl5a.Tag = "51"
        Me.lbl5a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl4e
        '
        Me.lbl4e.BackColor = System.Drawing.Color.Yellow
        Me.lbl4e.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4e.ForeColor = System.Drawing.Color.Black
        Me.lbl4e.Location = New System.Drawing.Point(775, 307)
        Me.lbl4e.Name = "lbl4e"
        Me.lbl4e.Size = New System.Drawing.Size(160, 67)
        Me.lbl4e.TabIndex = 19
        Me.lbl4e.Tag = "45"
        Me.lbl4e.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl4d
        '
        Me.lbl4d.BackColor = System.Drawing.Color.Yellow
        Me.lbl4d.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4d.ForeColor = System.Drawing.Color.Black
        Me.lbl4d.Location = New System.Drawing.Point(596, 307)
        Me.lbl4d.Name = "lbl4d"
        Me.lbl4d.Size = New System.Drawing.Size(160, 67)
        Me.lbl4d.TabIndex = 18
        Me.lbl4d.Tag = "44"
        Me.lbl4d.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl4c
        '
        Me.lbl4c.BackColor = System.Drawing.Color.Yellow
        Me.lbl4c.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4c.ForeColor = System.Drawing.Color.Black
        Me.lbl4c.Location = New System.Drawing.Point(413, 307)
        Me.lbl4c.Name = "lbl4c"
        Me.lbl4c.Size = New System.Drawing.Size(160, 67)
        Me.lbl4c.TabIndex = 17
        Me.lbl4c.Tag = "43"
        Me.lbl4c.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl4b
        '
        Me.lbl4b.BackColor = System.Drawing.Color.Yellow
        Me.lbl4b.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4b.ForeColor = System.Drawing.Color.Black
        Me.lbl4b.Location = New System.Drawing.Point(238, 307)
        Me.lbl4b.Name = "lbl4b"
        Me.lbl4b.Size = New System.Drawing.Size(160, 67)
        Me.lbl4b.TabIndex = 16
        Me.lbl4b.Tag = "42"
        Me.lbl4b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl4a
        '
        Me.lbl4a.BackColor = System.Drawing.Color.Yellow
        Me.lbl4a.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4a.ForeColor = System.Drawing.Color.Black
        Me.lbl4a.Location = New System.Drawing.Point(59, 307)
        Me.lbl4a.Name = "lbl4a"
        Me.lbl4a.Size = New System.Drawing.Size(160, 67)
        Me.lbl4a.TabIndex = 15
        Me.lbl4a.Tag = "41"
        Me.lbl4a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl3e
        '
        Me.lbl3e.BackColor = System.Drawing.Color.Yellow
        Me.lbl3e.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3e.ForeColor = System.Drawing.Color.Black
        Me.lbl3e.Location = New System.Drawing.Point(775, 221)
        Me.lbl3e.Name = "lbl3e"
        Me.lbl3e.Size = New System.Drawing.Size(160, 67)
        Me.lbl3e.TabIndex = 14
        Me.lbl3e.Tag = "35"
        Me.lbl3e.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl3d
        '
        Me.lbl3d.BackColor = System.Drawing.Color.Yellow
        Me.lbl3d.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3d.ForeColor = System.Drawing.Color.Black
        Me.lbl3d.Location = New System.Drawing.Point(596, 221)
        Me.lbl3d.Name = "lbl3d"
        Me.lbl3d.Size = New System.Drawing.Size(160, 67)
        Me.lbl3d.TabIndex = 13
        Me.lbl3d.Tag = "34"
        Me.lbl3d.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl3c
        '
        Me.lbl3c.BackColor = System.Drawing.Color.Yellow
        Me.lbl3c.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3c.ForeColor = System.Drawing.Color.Black
        Me.lbl3c.Location = New System.Drawing.Point(413, 221)
        Me.lbl3c.Name = "lbl3c"
        Me.lbl3c.Size = New System.Drawing.Size(160, 67)
        Me.lbl3c.TabIndex = 12
        Me.lbl3c.Tag = "33"
        Me.lbl3c.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl3b
        '
        Me.lbl3b.BackColor = System.Drawing.Color.Yellow
        Me.lbl3b.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3b.ForeColor = System.Drawing.Color.Black
        Me.lbl3b.Location = New System.Drawing.Point(238, 221)
        Me.lbl3b.Name = "lbl3b"
        Me.lbl3b.Size = New System.Drawing.Size(160, 67)
        Me.lbl3b.TabIndex = 11
        Me.lbl3b.Tag = "32"
        Me.lbl3b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl3a
        '
        Me.lbl3a.BackColor = System.Drawing.Color.Yellow
        Me.lbl3a.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3a.ForeColor = System.Drawing.Color.Black
        Me.lbl3a.Location = New System.Drawing.Point(59, 221)
        Me.lbl3a.Name = "lbl3a"
        Me.lbl3a.Size = New System.Drawing.Size(160, 67)
        Me.lbl3a.TabIndex = 10
        Me.lbl3a.Tag = "31"
        Me.lbl3a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl2e
        '
        Me.lbl2e.BackColor = System.Drawing.Color.Yellow
        Me.lbl2e.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2e.ForeColor = System.Drawing.Color.Black
        Me.lbl2e.Location = New System.Drawing.Point(775, 134)
        Me.lbl2e.Name = "lbl2e"
        Me.lbl2e.Size = New System.Drawing.Size(160, 67)
        Me.lbl2e.TabIndex = 9
        Me.lbl2e.Tag = "25"
        Me.lbl2e.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl2d
        '
        Me.lbl2d.BackColor = System.Drawing.Color.Yellow
        Me.lbl2d.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2d.ForeColor = System.Drawing.Color.Black
        Me.lbl2d.Location = New System.Drawing.Point(596, 134)
        Me.lbl2d.Name = "lbl2d"
        Me.lbl2d.Size = New System.Drawing.Size(160, 67)
        Me.lbl2d.TabIndex = 8
        Me.lbl2d.Tag = "24"
        Me.lbl2d.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl2c
        '
        Me.lbl2c.BackColor = System.Drawing.Color.Yellow
        Me.lbl2c.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2c.ForeColor = System.Drawing.Color.Black
        Me.lbl2c.Location = New System.Drawing.Point(413, 134)
        Me.lbl2c.Name = "lbl2c"
        Me.lbl2c.Size = New System.Drawing.Size(160, 67)
        Me.lbl2c.TabIndex = 7
        Me.lbl2c.Tag = "23"
        Me.lbl2c.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl2b
        '
        Me.lbl2b.BackColor = System.Drawing.Color.Yellow
        Me.lbl2b.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2b.ForeColor = System.Drawing.Color.Black
        Me.lbl2b.Location = New System.Drawing.Point(238, 134)
        Me.lbl2b.Name = "lbl2b"
        Me.lbl2b.Size = New System.Drawing.Size(160, 67)
        Me.lbl2b.TabIndex = 6
        Me.lbl2b.Tag = "22"
        Me.lbl2b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl2a
        '
        Me.lbl2a.BackColor = System.Drawing.Color.Yellow
        Me.lbl2a.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2a.ForeColor = System.Drawing.Color.Black
        Me.lbl2a.Location = New System.Drawing.Point(59, 134)
        Me.lbl2a.Name = "lbl2a"
        Me.lbl2a.Size = New System.Drawing.Size(160, 67)
        Me.lbl2a.TabIndex = 5
        Me.lbl2a.Tag = "21"
        Me.lbl2a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl1e
        '
        Me.lbl1e.BackColor = System.Drawing.Color.Yellow
        Me.lbl1e.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1e.ForeColor = System.Drawing.Color.Black
        Me.lbl1e.Location = New System.Drawing.Point(775, 50)
        Me.lbl1e.Name = "lbl1e"
        Me.lbl1e.Size = New System.Drawing.Size(160, 67)
        Me.lbl1e.TabIndex = 4
        Me.lbl1e.Tag = "15"
        Me.lbl1e.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl1d
        '
        Me.lbl1d.BackColor = System.Drawing.Color.Yellow
        Me.lbl1d.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1d.ForeColor = System.Drawing.Color.Black
        Me.lbl1d.Location = New System.Drawing.Point(596, 50)
        Me.lbl1d.Name = "lbl1d"
        Me.lbl1d.Size = New System.Drawing.Size(160, 67)
        Me.lbl1d.TabIndex = 3
        Me.lbl1d.Tag = "14"
        Me.lbl1d.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl1c
        '
        Me.lbl1c.BackColor = System.Drawing.Color.Yellow
        Me.lbl1c.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1c.ForeColor = System.Drawing.Color.Black
        Me.lbl1c.Location = New System.Drawing.Point(413, 50)
        Me.lbl1c.Name = "lbl1c"
        Me.lbl1c.Size = New System.Drawing.Size(160, 67)
        Me.lbl1c.TabIndex = 2
        Me.lbl1c.Tag = "13"
        Me.lbl1c.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl1b
        '
        Me.lbl1b.BackColor = System.Drawing.Color.Yellow
        Me.lbl1b.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1b.ForeColor = System.Drawing.Color.Black
        Me.lbl1b.Location = New System.Drawing.Point(238, 51)
        Me.lbl1b.Name = "lbl1b"
        Me.lbl1b.Size = New System.Drawing.Size(160, 67)
        Me.lbl1b.TabIndex = 1
        Me.lbl1b.Tag = "12"
        Me.lbl1b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl1a
        '
        Me.lbl1a.BackColor = System.Drawing.Color.Yellow
        Me.lbl1a.Font = New System.Drawing.Font("Comic Sans MS", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1a.ForeColor = System.Drawing.Color.Black
        Me.lbl1a.Location = New System.Drawing.Point(63, 50)
        Me.lbl1a.Name = "lbl1a"
        Me.lbl1a.Size = New System.Drawing.Size(160, 67)
        Me.lbl1a.TabIndex = 0
        Me.lbl1a.Tag = "11"
        Me.lbl1a.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbxActions
        '
        Me.gbxActions.BackColor = System.Drawing.Color.Black
        Me.gbxActions.Controls.Add(Me.btnAnswers)
        Me.gbxActions.Controls.Add(Me.btnEnd)
        Me.gbxActions.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxActions.ForeColor = System.Drawing.Color.Yellow
        Me.gbxActions.Location = New System.Drawing.Point(999, 12)
        Me.gbxActions.Name = "gbxActions"
        Me.gbxActions.Size = New System.Drawing.Size(202, 227)
        Me.gbxActions.TabIndex = 1
        Me.gbxActions.TabStop = False
        Me.gbxActions.Text = "Actions"
        '
        'btnAnswers
        '
        Me.btnAnswers.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnswers.ForeColor = System.Drawing.Color.Black
        Me.btnAnswers.Location = New System.Drawing.Point(44, 29)
        Me.btnAnswers.Name = "btnAnswers"
        Me.btnAnswers.Size = New System.Drawing.Size(118, 83)
        Me.btnAnswers.TabIndex = 2
        Me.btnAnswers.Text = "Hide Answers"
        Me.btnAnswers.UseVisualStyleBackColor = True
        '
        'btnEnd
        '
        Me.btnEnd.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnd.ForeColor = System.Drawing.Color.Black
        Me.btnEnd.Location = New System.Drawing.Point(44, 125)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(118, 76)
        Me.btnEnd.TabIndex = 1
        Me.btnEnd.Text = "End"
        Me.btnEnd.UseVisualStyleBackColor = True
        '
        'gbxSettings
        '
        Me.gbxSettings.BackColor = System.Drawing.Color.Black
        Me.gbxSettings.Controls.Add(Me.rbnSquares)
        Me.gbxSettings.Controls.Add(Me.rbnTriangles)
        Me.gbxSettings.Controls.Add(Me.rbnPrimes)
        Me.gbxSettings.Controls.Add(Me.rbnFactors)
        Me.gbxSettings.Controls.Add(Me.rbnMultiples)
        Me.gbxSettings.Controls.Add(Me.lblLevelLabel)
        Me.gbxSettings.Controls.Add(Me.lblLevel)
        Me.gbxSettings.Controls.Add(Me.hsbLevel)
        Me.gbxSettings.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxSettings.ForeColor = System.Drawing.Color.Yellow
        Me.gbxSettings.Location = New System.Drawing.Point(999, 259)
        Me.gbxSettings.Name = "gbxSettings"
        Me.gbxSettings.Size = New System.Drawing.Size(202, 307)
        Me.gbxSettings.TabIndex = 5
        Me.gbxSettings.TabStop = False
        Me.gbxSettings.Text = "Settings"
        '
        'rbnSquares
        '
        Me.rbnSquares.AutoSize = True
        Me.rbnSquares.Location = New System.Drawing.Point(27, 261)
        Me.rbnSquares.Name = "rbnSquares"
        Me.rbnSquares.Size = New System.Drawing.Size(86, 27)
        Me.rbnSquares.TabIndex = 7
        Me.rbnSquares.Text = "Squares"
        Me.rbnSquares.UseVisualStyleBackColor = True
        '
        'rbnTriangles
        '
        Me.rbnTriangles.AutoSize = True
        Me.rbnTriangles.Location = New System.Drawing.Point(27, 228)
        Me.rbnTriangles.Name = "rbnTriangles"
        Me.rbnTriangles.Size = New System.Drawing.Size(96, 27)
        Me.rbnTriangles.TabIndex = 6
        Me.rbnTriangles.Text = "Triangles"
        Me.rbnTriangles.UseVisualStyleBackColor = True
        '
        'rbnPrimes
        '
        Me.rbnPrimes.AutoSize = True
        Me.rbnPrimes.Location = New System.Drawing.Point(27, 195)
        Me.rbnPrimes.Name = "rbnPrimes"
        Me.rbnPrimes.Size = New System.Drawing.Size(75, 27)
        Me.rbnPrimes.TabIndex = 5
        Me.rbnPrimes.Text = "Primes"
        Me.rbnPrimes.UseVisualStyleBackColor = True
        '
        'rbnFactors
        '
        Me.rbnFactors.AutoSize = True
        Me.rbnFactors.Location = New System.Drawing.Point(27, 162)
        Me.rbnFactors.Name = "rbnFactors"
        Me.rbnFactors.Size = New System.Drawing.Size(84, 27)
        Me.rbnFactors.TabIndex = 4
        Me.rbnFactors.Text = "Factors"
        Me.rbnFactors.UseVisualStyleBackColor = True
        '
        'rbnMultiples
        '
        Me.rbnMultiples.AutoSize = True
        Me.rbnMultiples.Checked = True
        Me.rbnMultiples.Location = New System.Drawing.Point(25, 129)
        Me.rbnMultiples.Name = "rbnMultiples"
        Me.rbnMultiples.Size = New System.Drawing.Size(97, 27)
        Me.rbnMultiples.TabIndex = 3
        Me.rbnMultiples.TabStop = True
        Me.rbnMultiples.Text = "Multiples"
        Me.rbnMultiples.UseVisualStyleBackColor = True
        '
        'lblLevelLabel
        '
        Me.lblLevelLabel.AutoSize = True
        Me.lblLevelLabel.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevelLabel.Location = New System.Drawing.Point(19, 79)
        Me.lblLevelLabel.Name = "lblLevelLabel"
        Me.lblLevelLabel.Size = New System.Drawing.Size(143, 33)
        Me.lblLevelLabel.TabIndex = 2
        Me.lblLevelLabel.Text = "Difficulty ="
        '
        'lblLevel
        '
        Me.lblLevel.AutoSize = True
        Me.lblLevel.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel.Location = New System.Drawing.Point(157, 79)
        Me.lblLevel.Name = "lblLevel"
        Me.lblLevel.Size = New System.Drawing.Size(26, 33)
        Me.lblLevel.TabIndex = 1
        Me.lblLevel.Text = "1"
        '
        'hsbLevel
        '
        Me.hsbLevel.LargeChange = 1
        Me.hsbLevel.Location = New System.Drawing.Point(17, 36)
        Me.hsbLevel.Maximum = 4
        Me.hsbLevel.Minimum = 1
        Me.hsbLevel.Name = "hsbLevel"
        Me.hsbLevel.Size = New System.Drawing.Size(152, 31)
        Me.hsbLevel.TabIndex = 0
        Me.hsbLevel.Value = 1
        '
        'gbxAnswers
        '
        Me.gbxAnswers.Controls.Add(Me.lblAnswer3)
        Me.gbxAnswers.Controls.Add(Me.lblAnswer5)
        Me.gbxAnswers.Controls.Add(Me.lblAnswer2)
        Me.gbxAnswers.Controls.Add(Me.lblAnswer4)
        Me.gbxAnswers.Controls.Add(Me.lblAnswer1)
        Me.gbxAnswers.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxAnswers.ForeColor = System.Drawing.Color.Yellow
        Me.gbxAnswers.Location = New System.Drawing.Point(23, 503)
        Me.gbxAnswers.Name = "gbxAnswers"
        Me.gbxAnswers.Size = New System.Drawing.Size(949, 226)
        Me.gbxAnswers.TabIndex = 15
        Me.gbxAnswers.TabStop = False
        Me.gbxAnswers.Text = "Answers"
        '
        'lblAnswer3
        '
        Me.lblAnswer3.BackColor = System.Drawing.Color.Red
        Me.lblAnswer3.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswer3.ForeColor = System.Drawing.Color.Yellow
        Me.lblAnswer3.Location = New System.Drawing.Point(22, 162)
        Me.lblAnswer3.Name = "lblAnswer3"
        Me.lblAnswer3.Size = New System.Drawing.Size(434, 56)
        Me.lblAnswer3.TabIndex = 19
        Me.lblAnswer3.Text = "3)"
        '
        'lblAnswer5
        '
        Me.lblAnswer5.BackColor = System.Drawing.Color.Red
        Me.lblAnswer5.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswer5.ForeColor = System.Drawing.Color.Yellow
        Me.lblAnswer5.Location = New System.Drawing.Point(501, 93)
        Me.lblAnswer5.Name = "lblAnswer5"
        Me.lblAnswer5.Size = New System.Drawing.Size(434, 56)
        Me.lblAnswer5.TabIndex = 18
        Me.lblAnswer5.Text = "5)"
        '
        'lblAnswer2
        '
        Me.lblAnswer2.BackColor = System.Drawing.Color.Red
        Me.lblAnswer2.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswer2.ForeColor = System.Drawing.Color.Yellow
        Me.lblAnswer2.Location = New System.Drawing.Point(22, 93)
        Me.lblAnswer2.Name = "lblAnswer2"
        Me.lblAnswer2.Size = New System.Drawing.Size(434, 56)
        Me.lblAnswer2.TabIndex = 17
        Me.lblAnswer2.Text = "2)"
        '
        'lblAnswer4
        '
        Me.lblAnswer4.BackColor = System.Drawing.Color.Red
        Me.lblAnswer4.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswer4.ForeColor = System.Drawing.Color.Yellow
        Me.lblAnswer4.Location = New System.Drawing.Point(501, 26)
        Me.lblAnswer4.Name = "lblAnswer4"
        Me.lblAnswer4.Size = New System.Drawing.Size(434, 56)
        Me.lblAnswer4.TabIndex = 16
        Me.lblAnswer4.Text = "4)"
        '
        'lblAnswer1
        '
        Me.lblAnswer1.BackColor = System.Drawing.Color.Red
        Me.lblAnswer1.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswer1.ForeColor = System.Drawing.Color.Yellow
        Me.lblAnswer1.Location = New System.Drawing.Point(22, 26)
        Me.lblAnswer1.Name = "lblAnswer1"
        Me.lblAnswer1.Size = New System.Drawing.Size(434, 56)
        Me.lblAnswer1.TabIndex = 15
        Me.lblAnswer1.Text = "1)"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(999, 582)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(202, 55)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "For Factors, give the smallest possible value"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(999, 665)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(204, 47)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "For Multiples, give the largest possible value"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1213, 778)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.gbxAnswers)
        Me.Controls.Add(Me.gbxSettings)
        Me.Controls.Add(Me.gbxActions)
        Me.Controls.Add(Me.gbxNumbers)
        Me.Name = "Form1"
        Me.Text = "What are these numbers?"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.gbxNumbers.ResumeLayout(False)
        Me.gbxNumbers.PerformLayout()
        Me.gbxActions.ResumeLayout(False)
        Me.gbxSettings.ResumeLayout(False)
        Me.gbxSettings.PerformLayout()
        Me.gbxAnswers.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbxNumbers As System.Windows.Forms.GroupBox
    Friend WithEvents lbl1a As System.Windows.Forms.Label
    Friend WithEvents lblRow2Label As System.Windows.Forms.Label
    Friend WithEvents lblRow3Label As System.Windows.Forms.Label
    Friend WithEvents lblRow4Label As System.Windows.Forms.Label
    Friend WithEvents lblRow5Label As System.Windows.Forms.Label
    Friend WithEvents lblRow1Label As System.Windows.Forms.Label
    Friend WithEvents lbl5e As System.Windows.Forms.Label
    Friend WithEvents lbl5d As System.Windows.Forms.Label
    Friend WithEvents lbl5c As System.Windows.Forms.Label
    Friend WithEvents lbl5b As System.Windows.Forms.Label
    Friend WithEvents lbl5a As System.Windows.Forms.Label
    Friend WithEvents lbl4e As System.Windows.Forms.Label
    Friend WithEvents lbl4d As System.Windows.Forms.Label
    Friend WithEvents lbl4c As System.Windows.Forms.Label
    Friend WithEvents lbl4b As System.Windows.Forms.Label
    Friend WithEvents lbl4a As System.Windows.Forms.Label
    Friend WithEvents lbl3e As System.Windows.Forms.Label
    Friend WithEvents lbl3d As System.Windows.Forms.Label
    Friend WithEvents lbl3c As System.Windows.Forms.Label
    Friend WithEvents lbl3b As System.Windows.Forms.Label
    Friend WithEvents lbl3a As System.Windows.Forms.Label
    Friend WithEvents lbl2e As System.Windows.Forms.Label
    Friend WithEvents lbl2d As System.Windows.Forms.Label
    Friend WithEvents lbl2c As System.Windows.Forms.Label
    Friend WithEvents lbl2b As System.Windows.Forms.Label
    Friend WithEvents lbl2a As System.Windows.Forms.Label
    Friend WithEvents lbl1e As System.Windows.Forms.Label
    Friend WithEvents lbl1d As System.Windows.Forms.Label
    Friend WithEvents lbl1c As System.Windows.Forms.Label
    Friend WithEvents lbl1b As System.Windows.Forms.Label
    Friend WithEvents gbxActions As System.Windows.Forms.GroupBox
    Friend WithEvents btnEnd As System.Windows.Forms.Button
    Friend WithEvents gbxSettings As System.Windows.Forms.GroupBox
    Friend WithEvents lblLevel As System.Windows.Forms.Label
    Friend WithEvents hsbLevel As System.Windows.Forms.HScrollBar
    Friend WithEvents lblLevelLabel As System.Windows.Forms.Label
    Friend WithEvents rbnSquares As System.Windows.Forms.RadioButton
    Friend WithEvents rbnTriangles As System.Windows.Forms.RadioButton
    Friend WithEvents rbnPrimes As System.Windows.Forms.RadioButton
    Friend WithEvents rbnFactors As System.Windows.Forms.RadioButton
    Friend WithEvents rbnMultiples As System.Windows.Forms.RadioButton
    Friend WithEvents gbxAnswers As System.Windows.Forms.GroupBox
    Friend WithEvents lblAnswer3 As System.Windows.Forms.Label
    Friend WithEvents lblAnswer5 As System.Windows.Forms.Label
    Friend WithEvents lblAnswer2 As System.Windows.Forms.Label
    Friend WithEvents lblAnswer4 As System.Windows.Forms.Label
    Friend WithEvents lblAnswer1 As System.Windows.Forms.Label
    Friend WithEvents btnAnswers As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
