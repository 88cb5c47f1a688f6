<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CharacterCreatorMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CharacterCreatorMain))
        Me.imgDNDLogo = New System.Windows.Forms.PictureBox()
        Me.gpbAbilityScoreMethod = New System.Windows.Forms.GroupBox()
        Me.rdbPredetermine = New System.Windows.Forms.RadioButton()
        Me.rdbDiceRoll = New System.Windows.Forms.RadioButton()
        Me.rdbAverage = New System.Windows.Forms.RadioButton()
        Me.lblStep1 = New System.Windows.Forms.Label()
        Me.lblStep2 = New System.Windows.Forms.Label()
        Me.lblStrength = New System.Windows.Forms.Label()
        Me.txtStrength = New System.Windows.Forms.TextBox()
        Me.txtDexterity = New System.Windows.Forms.TextBox()
        Me.lblDexterity = New System.Windows.Forms.Label()
        Me.txtConstitution = New System.Windows.Forms.TextBox()
        Me.lblConstitution = New System.Windows.Forms.Label()
        Me.txtCharisma = New System.Windows.Forms.TextBox()
        Me.lblCharisma = New System.Windows.Forms.Label()
        Me.txtWisdom = New System.Windows.Forms.TextBox()
        Me.lblWisdom = New System.Windows.Forms.Label()
        Me.txtIntelligence = New System.Windows.Forms.TextBox()
        Me.lblIntelligence = New System.Windows.Forms.Label()
        Me.lblStep3 = New System.Windows.Forms.Label()
        Me.gpbRaces = New System.Windows.Forms.GroupBox()
        Me.rdbHuman = New System.Windows.Forms.RadioButton()
        Me.rdbHalfling = New System.Windows.Forms.RadioButton()
        Me.rdbElf = New System.Windows.Forms.RadioButton()
        Me.rdbDwarf = New System.Windows.Forms.RadioButton()
        Me.gpbClasses = New System.Windows.Forms.GroupBox()
        Me.rdbWizard = New System.Windows.Forms.RadioButton()
        Me.rdbRogue = New System.Windows.Forms.RadioButton()
        Me.rdbFighter = New System.Windows.Forms.RadioButton()
        Me.rdbCleric = New System.Windows.Forms.RadioButton()
        Me.rdbBard = New System.Windows.Forms.RadioButton()
        Me.gpbBackgrounds = New System.Windows.Forms.GroupBox()
        Me.rdbSoldier = New System.Windows.Forms.RadioButton()
        Me.rdbSage = New System.Windows.Forms.RadioButton()
        Me.rdbEntertainer = New System.Windows.Forms.RadioButton()
        Me.rdbCriminal = New System.Windows.Forms.RadioButton()
        Me.rdbAcolyte = New System.Windows.Forms.RadioButton()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnShowScores = New System.Windows.Forms.Button()
        Me.btnFinal = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnMoreInfo = New System.Windows.Forms.Button()
        CType(Me.imgDNDLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbAbilityScoreMethod.SuspendLayout()
        Me.gpbRaces.SuspendLayout()
        Me.gpbClasses.SuspendLayout()
        Me.gpbBackgrounds.SuspendLayout()
        Me.SuspendLayout()
        '
        'imgDNDLogo
        '
        Me.imgDNDLogo.Image = CType(resources.GetObject("imgDNDLogo.Image"), System.Drawing.Image)
        Me.imgDNDLogo.Location = New System.Drawing.Point(426, 0)
        Me.imgDNDLogo.Name = "imgDNDLogo"
        Me.imgDNDLogo.Size = New System.Drawing.Size(81, 74)
        Me.imgDNDLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgDNDLogo.TabIndex = 0
        Me.imgDNDLogo.TabStop = False
        '
        'gpbAbilityScoreMethod
        '
        Me.gpbAbilityScoreMethod.Controls.Add(Me.rdbPredetermine)
        Me.gpbAbilityScoreMethod.Controls.Add(Me.rdbDiceRoll)
        Me.gpbAbilityScoreMethod.Controls.Add(Me.rdbAverage)
        Me.gpbAbilityScoreMethod.Location = New System.Drawing.Point(92, 23)
        Me.gpbAbilityScoreMethod.Name = "gpbAbilityScoreMethod"
        Me.gpbAbilityScoreMethod.Size = New System.Drawing.Size(200, 100)
        Me.gpbAbilityScoreMethod.TabIndex = 1
        Me.gpbAbilityScoreMethod.TabStop = False
        Me.gpbAbilityScoreMethod.Text = "Determining Ability Scores Mehtod"
        '
        'rdbPredetermine
        '
        Me.rdbPredetermine.AutoSize = True
        Me.rdbPredetermine.Location = New System.Drawing.Point(17, 68)
        Me.rdbPredetermine.Name = "rdbPredetermine"
        Me.rdbPredetermine.Size = New System.Drawing.Size(99, 17)
        Me.rdbPredetermine.TabIndex = 2
        Me.rdbPredetermine.TabStop = True
        Me.rdbPredetermine.Text = "I Have My Own"
        Me.rdbPredetermine.UseVisualStyleBackColor = True
        '
        'rdbDiceRoll
        '
        Me.rdbDiceRoll.AutoSize = True
        Me.rdbDiceRoll.Location = New System.Drawing.Point(17, 44)
        Me.rdbDiceRoll.Name = "rdbDiceRoll"
        Me.rdbDiceRoll.Size = New System.Drawing.Size(73, 17)
        Me.rdbDiceRoll.TabIndex = 1
        Me.rdbDiceRoll.TabStop = True
        Me.rdbDiceRoll.Text = "Dice Rolls"
        Me.rdbDiceRoll.UseVisualStyleBackColor = True
        '
        'rdbAverage
        '
        Me.rdbAverage.AutoSize = True
        Me.rdbAverage.Location = New System.Drawing.Point(17, 20)
        Me.rdbAverage.Name = "rdbAverage"
        Me.rdbAverage.Size = New System.Drawing.Size(95, 17)
        Me.rdbAverage.TabIndex = 0
        Me.rdbAverage.TabStop = True
        Me.rdbAverage.Text = "Standard Array"
        Me.rdbAverage.UseVisualStyleBackColor = True
        '
        'lblStep1
        '
        Me.lblStep1.AutoSize = True
        Me.lblStep1.Location = New System.Drawing.Point(30, 23)
        Me.lblStep1.Name = "lblStep1"
        Me.lblStep1.Size = New System.Drawing.Size(41, 13)
        Me.lblStep1.TabIndex = 2
        Me.lblStep1.Text = "Step 1:"
        '
        'lblStep2
        '
        Me.lblStep2.AutoSize = True
        Me.lblStep2.Location = New System.Drawing.Point(30, 138)
        Me.lblStep2.Name = "lblStep2"
        Me.lblStep2.Size = New System.Drawing.Size(41, 13)
        Me.lblStep2.TabIndex = 3
        Me.lblStep2.Text = "Step 2:"
        '
        'lblStrength
        '
        Me.lblStrength.AutoSize = True
        Me.lblStrength.Location = New System.Drawing.Point(86, 138)
        Me.lblStrength.Name = "lblStrength"
        Me.lblStrength.Size = New System.Drawing.Size(50, 13)
        Me.lblStrength.TabIndex = 4
        Me.lblStrength.Text = "Strength:"
        '
        'txtStrength
        '
        Me.txtStrength.Location = New System.Drawing.Point(150, 138)
        Me.txtStrength.Name = "txtStrength"
        Me.txtStrength.Size = New System.Drawing.Size(100, 20)
        Me.txtStrength.TabIndex = 5
        '
        'txtDexterity
        '
        Me.txtDexterity.Location = New System.Drawing.Point(150, 170)
        Me.txtDexterity.Name = "txtDexterity"
        Me.txtDexterity.Size = New System.Drawing.Size(100, 20)
        Me.txtDexterity.TabIndex = 7
        '
        'lblDexterity
        '
        Me.lblDexterity.AutoSize = True
        Me.lblDexterity.Location = New System.Drawing.Point(86, 170)
        Me.lblDexterity.Name = "lblDexterity"
        Me.lblDexterity.Size = New System.Drawing.Size(51, 13)
        Me.lblDexterity.TabIndex = 6
        Me.lblDexterity.Text = "Dexterity:"
        '
        'txtConstitution
        '
        Me.txtConstitution.Location = New System.Drawing.Point(150, 203)
        Me.txtConstitution.Name = "txtConstitution"
        Me.txtConstitution.Size = New System.Drawing.Size(100, 20)
        Me.txtConstitution.TabIndex = 9
        '
        'lblConstitution
        '
        Me.lblConstitution.AutoSize = True
        Me.lblConstitution.Location = New System.Drawing.Point(86, 203)
        Me.lblConstitution.Name = "lblConstitution"
        Me.lblConstitution.Size = New System.Drawing.Size(65, 13)
        Me.lblConstitution.TabIndex = 8
        Me.lblConstitution.Text = "Constitution:"
        '
        'txtCharisma
        '
        Me.txtCharisma.Location = New System.Drawing.Point(320, 206)
        Me.txtCharisma.Name = "txtCharisma"
        Me.txtCharisma.Size = New System.Drawing.Size(100, 20)
        Me.txtCharisma.TabIndex = 15
        '
        'lblCharisma
        '
        Me.lblCharisma.AutoSize = True
        Me.lblCharisma.Location = New System.Drawing.Point(256, 206)
        Me.lblCharisma.Name = "lblCharisma"
        Me.lblCharisma.Size = New System.Drawing.Size(53, 13)
        Me.lblCharisma.TabIndex = 14
        Me.lblCharisma.Text = "Charisma:"
        '
        'txtWisdom
        '
        Me.txtWisdom.Location = New System.Drawing.Point(320, 173)
        Me.txtWisdom.Name = "txtWisdom"
        Me.txtWisdom.Size = New System.Drawing.Size(100, 20)
        Me.txtWisdom.TabIndex = 13
        '
        'lblWisdom
        '
        Me.lblWisdom.AutoSize = True
        Me.lblWisdom.Location = New System.Drawing.Point(256, 173)
        Me.lblWisdom.Name = "lblWisdom"
        Me.lblWisdom.Size = New System.Drawing.Size(48, 13)
        Me.lblWisdom.TabIndex = 12
        Me.lblWisdom.Text = "Wisdom:"
        '
        'txtIntelligence
        '
        Me.txtIntelligence.Location = New System.Drawing.Point(320, 141)
        Me.txtIntelligence.Name = "txtIntelligence"
        Me.txtIntelligence.Size = New System.Drawing.Size(100, 20)
        Me.txtIntelligence.TabIndex = 11
        '
        'lblIntelligence
        '
        Me.lblIntelligence.AutoSize = True
        Me.lblIntelligence.Location = New System.Drawing.Point(256, 141)
        Me.lblIntelligence.Name = "lblIntelligence"
        Me.lblIntelligence.Size = New System.Drawing.Size(64, 13)
        Me.lblIntelligence.TabIndex = 10
        Me.lblIntelligence.Text = "Intelligence:"
        '
        'lblStep3
        '
        Me.lblStep3.AutoSize = True
        Me.lblStep3.Location = New System.Drawing.Point(33, 271)
        Me.lblStep3.Name = "lblStep3"
        Me.lblStep3.Size = New System.Drawing.Size(41, 13)
        Me.lblStep3.TabIndex = 16
        Me.lblStep3.Text = "Step 3:"
        '
        'gpbRaces
        '
        Me.gpbRaces.Controls.Add(Me.rdbHuman)
        Me.gpbRaces.Controls.Add(Me.rdbHalfling)
        Me.gpbRaces.Controls.Add(Me.rdbElf)
        Me.gpbRaces.Controls.Add(Me.rdbDwarf)
        Me.gpbRaces.Location = New System.Drawing.Point(80, 271)
        Me.gpbRaces.Name = "gpbRaces"
        Me.gpbRaces.Size = New System.Drawing.Size(102, 118)
        Me.gpbRaces.TabIndex = 17
        Me.gpbRaces.TabStop = False
        Me.gpbRaces.Text = "Race"
        '
        'rdbHuman
        '
        Me.rdbHuman.AutoSize = True
        Me.rdbHuman.Location = New System.Drawing.Point(12, 90)
        Me.rdbHuman.Name = "rdbHuman"
        Me.rdbHuman.Size = New System.Drawing.Size(59, 17)
        Me.rdbHuman.TabIndex = 3
        Me.rdbHuman.TabStop = True
        Me.rdbHuman.Text = "Human"
        Me.rdbHuman.UseVisualStyleBackColor = True
        '
        'rdbHalfling
        '
        Me.rdbHalfling.AutoSize = True
        Me.rdbHalfling.Location = New System.Drawing.Point(12, 67)
        Me.rdbHalfling.Name = "rdbHalfling"
        Me.rdbHalfling.Size = New System.Drawing.Size(60, 17)
        Me.rdbHalfling.TabIndex = 2
        Me.rdbHalfling.TabStop = True
        Me.rdbHalfling.Text = "Halfling"
        Me.rdbHalfling.UseVisualStyleBackColor = True
        '
        'rdbElf
        '
        Me.rdbElf.AutoSize = True
        Me.rdbElf.Location = New System.Drawing.Point(12, 44)
        Me.rdbElf.Name = "rdbElf"
        Me.rdbElf.Size = New System.Drawing.Size(37, 17)
        Me.rdbElf.TabIndex = 1
        Me.rdbElf.TabStop = True
        Me.rdbElf.Text = "Elf"
        Me.rdbElf.UseVisualStyleBackColor = True
        '
        'rdbDwarf
        '
        Me.rdbDwarf.AutoSize = True
        Me.rdbDwarf.Location = New System.Drawing.Point(12, 21)
        Me.rdbDwarf.Name = "rdbDwarf"
        Me.rdbDwarf.Size = New System.Drawing.Size(53, 17)
        Me.rdbDwarf.TabIndex = 0
        Me.rdbDwarf.TabStop = True
        Me.rdbDwarf.Text = "Dwarf"
        Me.rdbDwarf.UseVisualStyleBackColor = True
        '
        'gpbClasses
        '
        Me.gpbClasses.Controls.Add(Me.rdbWizard)
        Me.gpbClasses.Controls.Add(Me.rdbRogue)
        Me.gpbClasses.Controls.Add(Me.rdbFighter)
        Me.gpbClasses.Controls.Add(Me.rdbCleric)
        Me.gpbClasses.Controls.Add(Me.rdbBard)
        Me.gpbClasses.Location = New System.Drawing.Point(188, 271)
        Me.gpbClasses.Name = "gpbClasses"
        Me.gpbClasses.Size = New System.Drawing.Size(93, 139)
        Me.gpbClasses.TabIndex = 18
        Me.gpbClasses.TabStop = False
        Me.gpbClasses.Text = "Class"
        '
        'rdbWizard
        '
        Me.rdbWizard.AutoSize = True
        Me.rdbWizard.Location = New System.Drawing.Point(17, 114)
        Me.rdbWizard.Name = "rdbWizard"
        Me.rdbWizard.Size = New System.Drawing.Size(58, 17)
        Me.rdbWizard.TabIndex = 4
        Me.rdbWizard.TabStop = True
        Me.rdbWizard.Text = "Wizard"
        Me.rdbWizard.UseVisualStyleBackColor = True
        '
        'rdbRogue
        '
        Me.rdbRogue.AutoSize = True
        Me.rdbRogue.Location = New System.Drawing.Point(17, 91)
        Me.rdbRogue.Name = "rdbRogue"
        Me.rdbRogue.Size = New System.Drawing.Size(57, 17)
        Me.rdbRogue.TabIndex = 3
        Me.rdbRogue.TabStop = True
        Me.rdbRogue.Text = "Rogue"
        Me.rdbRogue.UseVisualStyleBackColor = True
        '
        'rdbFighter
        '
        Me.rdbFighter.AutoSize = True
        Me.rdbFighter.Location = New System.Drawing.Point(17, 67)
        Me.rdbFighter.Name = "rdbFighter"
        Me.rdbFighter.Size = New System.Drawing.Size(57, 17)
        Me.rdbFighter.TabIndex = 2
        Me.rdbFighter.TabStop = True
        Me.rdbFighter.Text = "Fighter"
        Me.rdbFighter.UseVisualStyleBackColor = True
        '
        'rdbCleric
        '
        Me.rdbCleric.AutoSize = True
        Me.rdbCleric.Location = New System.Drawing.Point(17, 44)
        Me.rdbCleric.Name = "rdbCleric"
        Me.rdbCleric.Size = New System.Drawing.Size(51, 17)
        Me.rdbCleric.TabIndex = 1
        Me.rdbCleric.TabStop = True
        Me.rdbCleric.Text = "Cleric"
        Me.rdbCleric.UseVisualStyleBackColor = True
        '
        'rdbBard
        '
        Me.rdbBard.AutoSize = True
        Me.rdbBard.Location = New System.Drawing.Point(17, 20)
        Me.rdbBard.Name = "rdbBard"
        Me.rdbBard.Size = New System.Drawing.Size(47, 17)
        Me.rdbBard.TabIndex = 0
        Me.rdbBard.TabStop = True
        Me.rdbBard.Text = "Bard"
        Me.rdbBard.UseVisualStyleBackColor = True
        '
        'gpbBackgrounds
        '
        Me.gpbBackgrounds.Controls.Add(Me.rdbSoldier)
        Me.gpbBackgrounds.Controls.Add(Me.rdbSage)
        Me.gpbBackgrounds.Controls.Add(Me.rdbEntertainer)
        Me.gpbBackgrounds.Controls.Add(Me.rdbCriminal)
        Me.gpbBackgrounds.Controls.Add(Me.rdbAcolyte)
        Me.gpbBackgrounds.Location = New System.Drawing.Point(287, 271)
        Me.gpbBackgrounds.Name = "gpbBackgrounds"
        Me.gpbBackgrounds.Size = New System.Drawing.Size(97, 139)
        Me.gpbBackgrounds.TabIndex = 19
        Me.gpbBackgrounds.TabStop = False
        Me.gpbBackgrounds.Text = "Backgrounds"
        '
        'rdbSoldier
        '
        Me.rdbSoldier.AutoSize = True
        Me.rdbSoldier.Location = New System.Drawing.Point(17, 114)
        Me.rdbSoldier.Name = "rdbSoldier"
        Me.rdbSoldier.Size = New System.Drawing.Size(57, 17)
        Me.rdbSoldier.TabIndex = 20
        Me.rdbSoldier.TabStop = True
        Me.rdbSoldier.Text = "Soldier"
        Me.rdbSoldier.UseVisualStyleBackColor = True
        '
        'rdbSage
        '
        Me.rdbSage.AutoSize = True
        Me.rdbSage.Location = New System.Drawing.Point(17, 91)
        Me.rdbSage.Name = "rdbSage"
        Me.rdbSage.Size = New System.Drawing.Size(50, 17)
        Me.rdbSage.TabIndex = 3
        Me.rdbSage.TabStop = True
        Me.rdbSage.Text = "Sage"
        Me.rdbSage.UseVisualStyleBackColor = True
        '
        'rdbEntertainer
        '
        Me.rdbEntertainer.AutoSize = True
        Me.rdbEntertainer.Location = New System.Drawing.Point(17, 68)
        Me.rdbEntertainer.Name = "rdbEntertainer"
        Me.rdbEntertainer.Size = New System.Drawing.Size(76, 17)
        Me.rdbEntertainer.TabIndex = 2
        Me.rdbEntertainer.TabStop = True
        Me.rdbEntertainer.Text = "Entertainer"
        Me.rdbEntertainer.UseVisualStyleBackColor = True
        '
        'rdbCriminal
        '
        Me.rdbCriminal.AutoSize = True
        Me.rdbCriminal.Location = New System.Drawing.Point(17, 44)
        Me.rdbCriminal.Name = "rdbCriminal"
        Me.rdbCriminal.Size = New System.Drawing.Size(61, 17)
        Me.rdbCriminal.TabIndex = 1
        Me.rdbCriminal.TabStop = True
        Me.rdbCriminal.Text = "Criminal"
        Me.rdbCriminal.UseVisualStyleBackColor = True
        '
        'rdbAcolyte
        '
        Me.rdbAcolyte.AutoSize = True
        Me.rdbAcolyte.Location = New System.Drawing.Point(17, 20)
        Me.rdbAcolyte.Name = "rdbAcolyte"
        Me.rdbAcolyte.Size = New System.Drawing.Size(60, 17)
        Me.rdbAcolyte.TabIndex = 0
        Me.rdbAcolyte.TabStop = True
        Me.rdbAcolyte.Text = "Acolyte"
        Me.rdbAcolyte.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(400, 271)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(75, 23)
        Me.btnStart.TabIndex = 20
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'btnShowScores
        '
        Me.btnShowScores.Location = New System.Drawing.Point(298, 23)
        Me.btnShowScores.Name = "btnShowScores"
        Me.btnShowScores.Size = New System.Drawing.Size(86, 23)
        Me.btnShowScores.TabIndex = 21
        Me.btnShowScores.Text = "Show Scores"
        Me.btnShowScores.UseVisualStyleBackColor = True
        '
        'btnFinal
        '
        Me.btnFinal.Location = New System.Drawing.Point(188, 416)
        Me.btnFinal.Name = "btnFinal"
        Me.btnFinal.Size = New System.Drawing.Size(111, 23)
        Me.btnFinal.TabIndex = 22
        Me.btnFinal.Text = "Final Scores+Mods"
        Me.btnFinal.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(92, 474)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 23
        Me.btnClear.Text = "Clear All"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(320, 474)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 24
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnMoreInfo
        '
        Me.btnMoreInfo.Location = New System.Drawing.Point(205, 445)
        Me.btnMoreInfo.Name = "btnMoreInfo"
        Me.btnMoreInfo.Size = New System.Drawing.Size(82, 23)
        Me.btnMoreInfo.TabIndex = 25
        Me.btnMoreInfo.Text = "Additional Info"
        Me.btnMoreInfo.UseVisualStyleBackColor = True
        '
        'CharacterCreatorMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(506, 509)
        Me.Controls.Add(Me.btnMoreInfo)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnFinal)
        Me.Controls.Add(Me.btnShowScores)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.gpbBackgrounds)
        Me.Controls.Add(Me.gpbClasses)
        Me.Controls.Add(Me.gpbRaces)
        Me.Controls.Add(Me.lblStep3)
        Me.Controls.Add(Me.txtCharisma)
        Me.Controls.Add(Me.lblCharisma)
        Me.Controls.Add(Me.txtWisdom)
        Me.Controls.Add(Me.lblWisdom)
        Me.Controls.Add(Me.txtIntelligence)
        Me.Controls.Add(Me.lblIntelligence)
        Me.Controls.Add(Me.txtConstitution)
        Me.Controls.Add(Me.lblConstitution)
        Me.Controls.Add(Me.txtDexterity)
        Me.Controls.Add(Me.lblDexterity)
        Me.Controls.Add(Me.txtStrength)
        Me.Controls.Add(Me.lblStrength)
        Me.Controls.Add(Me.lblStep2)
        Me.Controls.Add(Me.lblStep1)
        Me.Controls.Add(Me.gpbAbilityScoreMethod)
        Me.Controls.Add(Me.imgDNDLogo)
        Me.Name = "CharacterCreatorMain"
        Me.Text = "D&D Character Creator"
        CType(Me.imgDNDLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbAbilityScoreMethod.ResumeLayout(False)
        Me.gpbAbilityScoreMethod.PerformLayout()
        Me.gpbRaces.ResumeLayout(False)
        Me.gpbRaces.PerformLayout()
        Me.gpbClasses.ResumeLayout(False)
        Me.gpbClasses.PerformLayout()
        Me.gpbBackgrounds.ResumeLayout(False)
        Me.gpbBackgrounds.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents imgDNDLogo As PictureBox
    Friend WithEvents gpbAbilityScoreMethod As GroupBox
    Friend WithEvents rdbPredetermine As RadioButton
    Friend WithEvents rdbDiceRoll As RadioButton
    Friend WithEvents rdbAverage As RadioButton
    Friend WithEvents lblStep1 As Label
    Friend WithEvents lblStep2 As Label
    Friend WithEvents lblStrength As Label
    Friend WithEvents txtStrength As TextBox
    Friend WithEvents txtDexterity As TextBox
    Friend WithEvents lblDexterity As Label
    Friend WithEvents txtConstitution As TextBox
    Friend WithEvents lblConstitution As Label
    Friend WithEvents txtCharisma As TextBox
    Friend WithEvents lblCharisma As Label
    Friend WithEvents txtWisdom As TextBox
    Friend WithEvents lblWisdom As Label
    Friend WithEvents txtIntelligence As TextBox
    Friend WithEvents lblIntelligence As Label
    Friend WithEvents lblStep3 As Label
    Friend WithEvents gpbRaces As GroupBox
    Friend WithEvents rdbHalfling As RadioButton
    Friend WithEvents rdbElf As RadioButton
    Friend WithEvents rdbDwarf As RadioButton
    Friend WithEvents rdbHuman As RadioButton
    Friend WithEvents gpbClasses As GroupBox
    Friend WithEvents rdbWizard As RadioButton
    Friend WithEvents rdbRogue As RadioButton
    Friend WithEvents rdbFighter As RadioButton
    Friend WithEvents rdbCleric As RadioButton
    Friend WithEvents rdbBard As RadioButton
    Friend WithEvents gpbBackgrounds As GroupBox
    Friend WithEvents rdbSoldier As RadioButton
    Friend WithEvents rdbSage As RadioButton
    Friend WithEvents rdbEntertainer As RadioButton
    Friend WithEvents rdbCriminal As RadioButton
    Friend WithEvents rdbAcolyte As RadioButton
    Friend WithEvents btnStart As Button
    Friend WithEvents btnShowScores As Button
    Friend WithEvents btnFinal As Button
    Friend WithEvents btnClear As Button
    Friend WithEvents btnExit As Button
    Friend WithEvents btnMoreInfo As Button
End Class
