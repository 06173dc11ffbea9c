<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Label1 = New System.Windows.Forms.Label
        Me.grpOverallProgram = New System.Windows.Forms.GroupBox
        Me.txtOP5 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtOP4 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtOP3 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtOP2 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtOP1 = New System.Windows.Forms.TextBox
        Me.lblReadability = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtID2 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtID1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtIO4 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtIO3 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtIO2 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtIO1 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtPE3 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtPE2 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtPE1 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtOther = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.grpCalculations = New System.Windows.Forms.GroupBox
        Me.lblOther = New System.Windows.Forms.Label
        Me.lblPE = New System.Windows.Forms.Label
        Me.lblIO = New System.Windows.Forms.Label
        Me.lblID = New System.Windows.Forms.Label
        Me.lblOP = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.btnClear = New System.Windows.Forms.Button
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.txtOP6 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.lblScore = New System.Windows.Forms.Label
        Me.grpOverallProgram.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.grpCalculations.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(154, 368)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(355, 98)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'grpOverallProgram
        '
        Me.grpOverallProgram.Controls.Add(Me.txtOP6)
        Me.grpOverallProgram.Controls.Add(Me.Label21)
        Me.grpOverallProgram.Controls.Add(Me.txtOP5)
        Me.grpOverallProgram.Controls.Add(Me.Label5)
        Me.grpOverallProgram.Controls.Add(Me.txtOP4)
        Me.grpOverallProgram.Controls.Add(Me.Label4)
        Me.grpOverallProgram.Controls.Add(Me.txtOP3)
        Me.grpOverallProgram.Controls.Add(Me.Label3)
        Me.grpOverallProgram.Controls.Add(Me.txtOP2)
        Me.grpOverallProgram.Controls.Add(Me.Label2)
        Me.grpOverallProgram.Controls.Add(Me.txtOP1)
        Me.grpOverallProgram.Controls.Add(Me.lblReadability)
        Me.grpOverallProgram.Location = New System.Drawing.Point(12, 12)
        Me.grpOverallProgram.Name = "grpOverallProgram"
        Me.grpOverallProgram.Size = New System.Drawing.Size(300, 223)
        Me.grpOverallProgram.TabIndex = 1
        Me.grpOverallProgram.TabStop = False
        Me.grpOverallProgram.Text = "Overall Program"
        '
        'txtOP5
        '
        Me.txtOP5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOP5.Location = New System.Drawing.Point(242, 149)
        Me.txtOP5.Name = "txtOP5"
        Me.txtOP5.Size = New System.Drawing.Size(26, 26)
        Me.txtOP5.TabIndex = 9
        Me.txtOP5.Text = "5"
        Me.txtOP5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(22, 157)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Variables are Properly Defined "
        '
        'txtOP4
        '
        Me.txtOP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOP4.Location = New System.Drawing.Point(242, 119)
        Me.txtOP4.Name = "txtOP4"
        Me.txtOP4.Size = New System.Drawing.Size(26, 26)
        Me.txtOP4.TabIndex = 7
        Me.txtOP4.Text = "5"
        Me.txtOP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(22, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(191, 30)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Conditional Statements are used properly and efficiently"
        '
        'txtOP3
        '
        Me.txtOP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOP3.Location = New System.Drawing.Point(242, 89)
        Me.txtOP3.Name = "txtOP3"
        Me.txtOP3.Size = New System.Drawing.Size(26, 26)
        Me.txtOP3.TabIndex = 5
        Me.txtOP3.Text = "5"
        Me.txtOP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(191, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Loops are used properly and efficiently "
        '
        'txtOP2
        '
        Me.txtOP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOP2.Location = New System.Drawing.Point(242, 59)
        Me.txtOP2.Name = "txtOP2"
        Me.txtOP2.Size = New System.Drawing.Size(26, 26)
        Me.txtOP2.TabIndex = 3
        Me.txtOP2.Text = "5"
        Me.txtOP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(205, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Indention and White Space are used well "
        '
        'txtOP1
        '
        Me.txtOP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOP1.Location = New System.Drawing.Point(242, 29)
        Me.txtOP1.Name = "txtOP1"
        Me.txtOP1.Size = New System.Drawing.Size(26, 26)
        Me.txtOP1.TabIndex = 1
        Me.txtOP1.Text = "5"
        Me.txtOP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblReadability
        '
        Me.lblReadability.AutoSize = True
        Me.lblReadability.Location = New System.Drawing.Point(22, 37)
        Me.lblReadability.Name = "lblReadability"
        Me.lblReadability.Size = New System.Drawing.Size(205, 13)
        Me.lblReadability.TabIndex = 0
        Me.lblReadability.Text = "Program is Easy to Read and Understand "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtID2)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtID1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 251)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 114)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Internal Documentation"
        '
        'txtID2
        '
        Me.txtID2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID2.Location = New System.Drawing.Point(242, 59)
        Me.txtID2.Name = "txtID2"
        Me.txtID2.Size = New System.Drawing.Size(26, 26)
        Me.txtID2.TabIndex = 3
        Me.txtID2.Text = "5"
        Me.txtID2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(22, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(146, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Program is Self Documenting "
        '
        'txtID1
        '
        Me.txtID1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID1.Location = New System.Drawing.Point(242, 29)
        Me.txtID1.Name = "txtID1"
        Me.txtID1.Size = New System.Drawing.Size(26, 26)
        Me.txtID1.TabIndex = 1
        Me.txtID1.Text = "5"
        Me.txtID1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(22, 29)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(205, 30)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Program has a Header with student name/date/program name "
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtIO4)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtIO3)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txtIO2)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txtIO1)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Location = New System.Drawing.Point(331, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 162)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Input and Output"
        '
        'txtIO4
        '
        Me.txtIO4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIO4.Location = New System.Drawing.Point(242, 119)
        Me.txtIO4.Name = "txtIO4"
        Me.txtIO4.Size = New System.Drawing.Size(26, 26)
        Me.txtIO4.TabIndex = 7
        Me.txtIO4.Text = "5"
        Me.txtIO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(22, 119)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(191, 30)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Input and Output are Neat, Well Formatted, Not Cluttered "
        '
        'txtIO3
        '
        Me.txtIO3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIO3.Location = New System.Drawing.Point(242, 89)
        Me.txtIO3.Name = "txtIO3"
        Me.txtIO3.Size = New System.Drawing.Size(26, 26)
        Me.txtIO3.TabIndex = 5
        Me.txtIO3.Text = "5"
        Me.txtIO3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(22, 97)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(127, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Output is Labeled Clearly "
        '
        'txtIO2
        '
        Me.txtIO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIO2.Location = New System.Drawing.Point(242, 59)
        Me.txtIO2.Name = "txtIO2"
        Me.txtIO2.Size = New System.Drawing.Size(26, 26)
        Me.txtIO2.TabIndex = 3
        Me.txtIO2.Text = "5"
        Me.txtIO2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(22, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(207, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "User Instructions are Provided as Needed "
        '
        'txtIO1
        '
        Me.txtIO1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIO1.Location = New System.Drawing.Point(242, 29)
        Me.txtIO1.Name = "txtIO1"
        Me.txtIO1.Size = New System.Drawing.Size(26, 26)
        Me.txtIO1.TabIndex = 1
        Me.txtIO1.Text = "5"
        Me.txtIO1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(22, 37)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(178, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Good Use of Prompts for User Input "
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtPE3)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.txtPE2)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.txtPE1)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Location = New System.Drawing.Point(331, 180)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(300, 123)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Program Execution"
        '
        'txtPE3
        '
        Me.txtPE3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPE3.Location = New System.Drawing.Point(242, 89)
        Me.txtPE3.Name = "txtPE3"
        Me.txtPE3.Size = New System.Drawing.Size(26, 26)
        Me.txtPE3.TabIndex = 5
        Me.txtPE3.Text = "5"
        Me.txtPE3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(22, 97)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(183, 13)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Program correctly solves the problem "
        '
        'txtPE2
        '
        Me.txtPE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPE2.Location = New System.Drawing.Point(242, 59)
        Me.txtPE2.Name = "txtPE2"
        Me.txtPE2.Size = New System.Drawing.Size(26, 26)
        Me.txtPE2.TabIndex = 3
        Me.txtPE2.Text = "5"
        Me.txtPE2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(22, 67)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(235, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Program meets the specifications of the problem "
        '
        'txtPE1
        '
        Me.txtPE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPE1.Location = New System.Drawing.Point(242, 29)
        Me.txtPE1.Name = "txtPE1"
        Me.txtPE1.Size = New System.Drawing.Size(26, 26)
        Me.txtPE1.TabIndex = 1
        Me.txtPE1.Text = "5"
        Me.txtPE1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(22, 37)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(138, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Program runs without errors "
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtOther)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Location = New System.Drawing.Point(331, 309)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(300, 56)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Other"
        '
        'txtOther
        '
        Me.txtOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOther.Location = New System.Drawing.Point(242, 18)
        Me.txtOther.Name = "txtOther"
        Me.txtOther.Size = New System.Drawing.Size(26, 26)
        Me.txtOther.TabIndex = 7
        Me.txtOther.Text = "0"
        Me.txtOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(22, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(156, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Extra features (must be unique) "
        '
        'grpCalculations
        '
        Me.grpCalculations.Controls.Add(Me.lblScore)
        Me.grpCalculations.Controls.Add(Me.Label22)
        Me.grpCalculations.Controls.Add(Me.lblOther)
        Me.grpCalculations.Controls.Add(Me.lblPE)
        Me.grpCalculations.Controls.Add(Me.lblIO)
        Me.grpCalculations.Controls.Add(Me.lblID)
        Me.grpCalculations.Controls.Add(Me.lblOP)
        Me.grpCalculations.Controls.Add(Me.Label20)
        Me.grpCalculations.Controls.Add(Me.Label19)
        Me.grpCalculations.Controls.Add(Me.Label18)
        Me.grpCalculations.Controls.Add(Me.Label17)
        Me.grpCalculations.Controls.Add(Me.Label16)
        Me.grpCalculations.Location = New System.Drawing.Point(12, 477)
        Me.grpCalculations.Name = "grpCalculations"
        Me.grpCalculations.Size = New System.Drawing.Size(619, 214)
        Me.grpCalculations.TabIndex = 13
        Me.grpCalculations.TabStop = False
        Me.grpCalculations.Text = "Calculations"
        '
        'lblOther
        '
        Me.lblOther.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOther.Location = New System.Drawing.Point(180, 157)
        Me.lblOther.Name = "lblOther"
        Me.lblOther.Size = New System.Drawing.Size(47, 26)
        Me.lblOther.TabIndex = 10
        Me.lblOther.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPE
        '
        Me.lblPE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPE.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPE.Location = New System.Drawing.Point(180, 127)
        Me.lblPE.Name = "lblPE"
        Me.lblPE.Size = New System.Drawing.Size(47, 26)
        Me.lblPE.TabIndex = 9
        Me.lblPE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIO
        '
        Me.lblIO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIO.Location = New System.Drawing.Point(180, 97)
        Me.lblIO.Name = "lblIO"
        Me.lblIO.Size = New System.Drawing.Size(47, 26)
        Me.lblIO.TabIndex = 8
        Me.lblIO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblID
        '
        Me.lblID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblID.Location = New System.Drawing.Point(180, 67)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(47, 26)
        Me.lblID.TabIndex = 7
        Me.lblID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOP
        '
        Me.lblOP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP.Location = New System.Drawing.Point(180, 37)
        Me.lblOP.Name = "lblOP"
        Me.lblOP.Size = New System.Drawing.Size(47, 26)
        Me.lblOP.TabIndex = 6
        Me.lblOP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(22, 164)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(33, 13)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "Other"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(22, 134)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(125, 13)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Program Execution (30%)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(22, 104)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(116, 13)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "Input and Output (20%)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(22, 74)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(146, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Internal Documentation (20%)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(22, 44)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(111, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Overall Program (30%)"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(52, 411)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 14
        Me.btnClear.Text = "Clea&r"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(524, 411)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 15
        Me.btnCalculate.Text = "&Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'txtOP6
        '
        Me.txtOP6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOP6.Location = New System.Drawing.Point(242, 181)
        Me.txtOP6.Name = "txtOP6"
        Me.txtOP6.Size = New System.Drawing.Size(26, 26)
        Me.txtOP6.TabIndex = 11
        Me.txtOP6.Text = "5"
        Me.txtOP6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(22, 189)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 13)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "Algorithm is Efficient "
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(426, 37)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(71, 13)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "Overall Score"
        '
        'lblScore
        '
        Me.lblScore.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 70.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore.Location = New System.Drawing.Point(369, 51)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.Size = New System.Drawing.Size(207, 132)
        Me.lblScore.TabIndex = 12
        Me.lblScore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(650, 703)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.grpCalculations)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpOverallProgram)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmMain"
        Me.Text = "Programming Rubric"
        Me.grpOverallProgram.ResumeLayout(False)
        Me.grpOverallProgram.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.grpCalculations.ResumeLayout(False)
        Me.grpCalculations.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grpOverallProgram As System.Windows.Forms.GroupBox
    Friend WithEvents lblReadability As System.Windows.Forms.Label
    Friend WithEvents txtOP1 As System.Windows.Forms.TextBox
    Friend WithEvents txtOP5 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtOP4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtOP3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtOP2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtID2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtID1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtIO4 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtIO3 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtIO2 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtIO1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPE3 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtPE2 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtPE1 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtOther As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents grpCalculations As System.Windows.Forms.GroupBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents lblOther As System.Windows.Forms.Label
    Friend WithEvents lblPE As System.Windows.Forms.Label
    Friend WithEvents lblIO As System.Windows.Forms.Label
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents lblOP As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtOP6 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblScore As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label

End Class
