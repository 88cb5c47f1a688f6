''' <summary>
''' Walks a user through filling in a paper character sheet, mostly by showing fixed instruction
''' text in message boxes. The six ability-score text boxes are the only state the buttons share.
''' Show Scores offers a fixed score set, six random scores from RollAbilityScore, or nothing, and
''' the user types the chosen scores into the boxes. Start checks the boxes with
''' ScoresAreWholeNumbers, shows background and class notes, then asks for a subrace and writes
''' racial bonuses back into the boxes. Final reads those boxes to add modifiers, and Clear All
''' empties them to begin again.
''' </summary>
Public Class CharacterCreatorMain

    ''' <summary>
    ''' Only one branch runs, chosen by whichever method option is checked. If none is checked, no
    ''' score message appears, but the Step 2 note at the end still does. Nothing here writes to the
    ''' score boxes, so the user copies the shown numbers in by hand.
    ''' </summary>
    Private Sub btnShowScores_Click(sender As Object, e As EventArgs) Handles btnShowScores.Click
        'if the user wants to use the average method
        If rdbAverage.Checked = True Then
            MessageBox.Show("Your Scores are:
            15
            14
            13
            12
            10
             8
Continue to Step 2")
            'if the user wants to use the dice roll method
        ElseIf rdbDiceRoll.Checked = True Then
            'get 6 random rolls
            Randomize()
            ' Randomize, just above, seeds Rnd from the system timer, so the six scores differ
            ' from run to run instead of repeating the same sequence each time the program starts.
            Dim roll1 As Integer
            ' Each score is four six-sided dice less the smallest, so it falls between 3 and 18.
            roll1 = RollAbilityScore()
            Dim roll2 As Integer
            roll2 = RollAbilityScore()
            Dim roll3 As Integer
            roll3 = RollAbilityScore()
            Dim roll4 As Integer
            roll4 = RollAbilityScore()
            Dim roll5 As Integer
            roll5 = RollAbilityScore()
            Dim roll6 As Integer
            roll6 = RollAbilityScore()

            ' The explanation comes first and the scores follow in a second box, one per line, so
            ' the user reads how they were made before seeing them.
            MessageBox.Show("Dice rolls are 4d6, take away the smallest, and add the other 3.
Click 'Ok' to get your dice roll scores, then continue to Step 2.")
            MessageBox.Show(roll1 & vbNewLine & roll2 & vbNewLine & roll3 & vbNewLine & roll4 & vbNewLine & roll5 & vbNewLine & roll6)
            'if the user wants to predetermine the scores on their own
        ElseIf rdbPredetermine.Checked = True Then
            MessageBox.Show("Continue to Step 2")
        End If

        MessageBox.Show("For Step 2, you will fill in the ability scores you got from Step 1.")
    End Sub

    ''' <summary>
    ''' Rolls four six-sided dice and adds the highest three, as the dice roll message says.
    ''' </summary>
    Private Function RollAbilityScore() As Integer
        ' The running sum of all four dice; the smallest is subtracted only once, after the loop.
        Dim total As Integer = 0
        ' Starting at 6, the highest face, means the first roll always sets the minimum. Example:
        ' rolls 6, 3, 5, 2 give a total of 16 and a smallest of 2, so the score is 14. Four 1s
        ' give 4 minus 1, the floor of 3.
        Dim smallest As Integer = 6
        For i = 1 To 4
            ' Rnd returns a value from 0 up to but not including 1. Multiplying by 6 and
            ' truncating gives 0 to 5, and the +1 shifts that to a die face of 1 to 6.
            Dim roll As Integer = Int(Rnd() * 6) + 1
            total = total + roll
            smallest = Math.Min(smallest, roll)
        Next
        ' Only one die is dropped even when the lowest value is tied. Example: 2, 2, 5, 6 total
        ' 15, and dropping one 2 leaves 13.
        Return total - smallest
    End Function

    ''' <summary>
    ''' True when all six score boxes hold whole numbers, which Start and Final both need.
    ''' </summary>
    Private Function ScoresAreWholeNumbers() As Boolean
        ' And, unlike AndAlso, evaluates every parse instead of stopping at the first failure; the
        ' result is the same, since only success matters and the parsed value is discarded. An
        ' empty box, a decimal such as 12.5, or Final's "15 +2" all fail; a signed whole number
        ' such as -3 passes.
        Return Integer.TryParse(txtStrength.Text, Nothing) And Integer.TryParse(txtDexterity.Text, Nothing) And Integer.TryParse(txtConstitution.Text, Nothing) And Integer.TryParse(txtIntelligence.Text, Nothing) And Integer.TryParse(txtWisdom.Text, Nothing) And Integer.TryParse(txtCharisma.Text, Nothing)
    End Function

    ''' <summary>
    ''' Three independent If chains run in turn: background, class, then race. Each shows notes only
    ''' for its checked option, and a group with nothing checked shows nothing. Only the race
    ''' section changes the score boxes, adding to whatever numbers they hold at that moment, so a
    ''' second click on Start adds the same bonus again.
    ''' </summary>
    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click
        'notify the user, if they haven't filled out any of the ability score text boxes, to do so before continuing
        If Not ScoresAreWholeNumbers() Then
            MessageBox.Show("You must fill out Step 2 before continuing!")
            ' Leaving here keeps Convert.ToInt32 from being called on text that is not a whole
            ' number, and no racial bonus is applied.
            Exit Sub
        End If

        'message for acolyte choice
        If rdbAcolyte.Checked = True Then
            ' The multi-line string literal keeps its line breaks and leading spaces, and these
            ' lay out the message box text.
            MessageBox.Show("In 'Features & Traits' (right side), write 'Shelter of the Faithful'
In 'Equipment' (bottom middle), write 'A holy symbol (a gift to you 
    when you entered the priesthood), a prayer book or prayer wheel, 5 
    sticks of incense, vestments, a set of common clothes, and a pouch, 
    containing 15 gp'
In 'Skill Proficiencies', bubble in Insight and Religion
In 'Other Proficiencies' (bottom left), you can pick 2 languages other 
    than what you get with your race and class")

            'message for criminal choice
        ElseIf rdbCriminal.Checked = True Then
            MessageBox.Show("In 'Features & Traits' (right side), write 'Criminal Contact'
In 'Equipment' (bottom middle), write 'A crowbar, a set of dark common
    clothes including a hood, and a belt pouch containing 15 gp'
In 'Skill Proficiencies', bubble in Deception and Stealth
In 'Other Proficiencies' (bottom left), you get 1 type of gaming set and
    Thieves Tools")

            'message for entertainer choice
        ElseIf rdbEntertainer.Checked = True Then
            MessageBox.Show("In 'Features & Traits' (right side), write 'Entertainer Routines'
In 'Equipment' (bottom middle), write 'A musical instrument (one of
    your choice), the favor of an admirer (love letter, lock of hair, or
    trinket), a costume, and a belt pouch containing 15 gp'
In 'Skill Proficiencies', bubble in Acrobatics and Performance
In 'Other Proficiencies' (bottom left), you get Disguise Kit and 1 type of
    musical instrument")

            'message for sage choice
        ElseIf rdbSage.Checked = True Then
            MessageBox.Show("In 'Equipment' (bottom middle), write 'Bottle of ink and quill, small
    knife, letter from dead colleage, a set of common clothes, and a
    pouch containing 10 gp'
In 'Skill Proficiencies', bubble in Arcana and History
In 'Other Proficiencies' (bottom left), you can pick 2 languages other
    than what you get with your race and class")

            'message for soldier choice
        ElseIf rdbSoldier.Checked = True Then
            MessageBox.Show("In 'Equipment' (bottom middle), write 'Rank insignia, trophy from fallen
    enemy, set of bone dice or cards, set of common clothes, and a belt
    pouch containing 10 gp'
In 'Skill Proficiencies', bubble in Athletics and Intimidation
In 'Other Proficiencies' (bottom left), you get 1 type of gaming set and
    Land Vehicles")

        End If

        'messages for classes
        'bard
        If rdbBard.Checked = True Then
            ' Class notes come in their own message after the background notes, whichever
            ' background was chosen.
            MessageBox.Show("In 'Features & Traits', write 'Spellcasting and Bardic Inspiration'

In 'Hit Dice' (middle), you get 1d8/bard level

In 'Hit Points Max.' (top middle), put your Constitution modifier + 8

In 'Other Proficiencies', you are proficient in (Weapons: simple,
    hand X.bows, long/short swords, rapiers), (Tools: any 3
    musical instruments), (Armor: light)

In 'Saving Throws' (top left), bubble in Dexterity and Charisma

In 'Skills' (middle left), bubble in any 3

In 'Equipment', you can have (either a rapier, longsword, or any simple
    weapon), (either a diplomats pack or an entertainers pack), (either
    a lute or other musical instrument), Leather armor and a dagger

On the spellcasting page, Charisma is your class and your Spell Save DC
    is 8 + your Charisma modifier + Proficiency bonus. Your Spell Attack
    Modifier is your Charisma modifier + your Proficiency bonus. You
    know 2 cantrips and 4 first-level spells with 2 spell slots")

            'message for cleric
        ElseIf rdbCleric.Checked = True Then
            MessageBox.Show("In 'Features & Traits', write 'Spellcasting and Divine Domain'

In 'Hit Dice' (middle), you get 1d8/cleric level

In 'Hit Points Max.' (top middle), put your Constitution modifier + 8

In 'Other Proficiencies', you are proficient in (Weapons: simple), 
    (Armor: light and medium)

In 'Saving Throws' (top left), bubble in Wisdom and Charisma

In 'Skills' (middle left), bubble in 2 from History, Insight, 
    Medicine, Persuasion, and Religion

In 'Equipment', you can have (either a mace or
    warhammer(if proficient)),(either scale mail, leather armor,
    or chain mail(if proficient)),(either a priests pack or
    an explorers pack), (either a light X.bow with 20 bolts
    or any simple weapon),a shield and a holy symbol

On the spellcasting page, Wisdom is your class and your
    Spell Save DC is 8 + your Wisdom modifier + Proficiency bonus. 
    Your Spell Attack Modifier is your Wisdom modifier + your 
    Proficiency bonus. 
    You know 3 cantrips and 2 first-level spells with 0 spell slots")

            'message for fighter
        ElseIf rdbFighter.Checked = True Then
            MessageBox.Show("In 'Features & Traits', write 'Fighting Style and Second Wind'

In 'Hit Dice' (middle), you get 1d10/Fighter level

In 'Hit Points Max.' (top middle), put your Constitution modifier + 10

In 'Other Proficiencies', you are proficient in
    (Weapons: simple, martial), (Armor: all, shields)

In 'Saving Throws' (top left), bubble in Strength and Constitution

In 'Skills' (middle left), bubble in 2 from History, Insight,
    Acrobatics, Animal Handling, Athletics, Intimidation,
    Perception, Survival

In 'Equipment', you can have (either chain mail OR
    leather armor with longbow and 20 arrows), (either a
    martial weapon and shield OR 2 martial weapons), (either a
    dungeoneers pack OR an explorers pack), (either a light X.bow
    with 20 bolts OR 2 handaxes)")

            'message for rogue
        ElseIf rdbRogue.Checked = True Then
            MessageBox.Show("In 'Features & Traits', write 'Expertise,
    Sneak Attack (1d6),  and Thieves Cant'

In 'Hit Dice' (middle), you get 1d8/rogue level

In 'Hit Points Max.' (top middle), put your
    Constitution modifier + 8

In 'Other Proficiencies', you are proficient in (Weapons: simple,
    hand X.bows, long/short swords, rapiers), 
    (Tools: Thieves Tools), (Armor: light)

In 'Saving Throws' (top left), bubble in Dexterity and Intelligence

In 'Skills' (middle left), bubble in 4 from Acrobatics, 
    Athletics, Deception, Insight, Intimidation, Investigation,
    Perception, Performance, Persuasion, Sleight of Hand, and Stealth

In 'Equipment', you can have (either a rapier or shortsword),
    (either short bow with 20 arrows or a shortsword),
    (either a burglars pack, dungeoneers pack, or an explorers pack),
    leather armor, 2 daggers, and thieves tools")

            'message for wizard
        ElseIf rdbWizard.Checked = True Then
            MessageBox.Show("In 'Features & Traits', write 'Spellcasting and Arcane Recovery'

In 'Hit Dice' (middle), you get 1d6/Wizard level

In 'Hit Points Max.' (top middle), put your
    Constitution modifier + 6

In 'Other Proficiencies', you are proficient in
    (Weapons: Daggers, Darts, Slings, Staffs, Light X.bows)

In 'Saving Throws' (top left), bubble in Wisdom and Intelligence

In 'Skills' (middle left), bubble in 2 from 
    Arcana, History, Insight, Investigation, Medicine, Religion

In 'Equipment', you can have (either a dagger or quarterstaff),
    (either component pouch or arcane focus),
    (either a scholars pack or an explorers pack), and a spellbook

On the spellcasting page, Intelligence is your class and
    your Spell Save DC is 8 + your Intelligence modifier
    + Proficiency bonus. 
    Your Spell Attack Modifier is your 
    Intelligence modifier + your Proficiency bonus. 
    You know 3 cantrips and 2 first-level spells with 0 spell slots")

        End If

        'messages for races
        'dwarves
        If rdbDwarf.Checked = True Then
            Dim dwarfChoice As Object
            ' Only an answer equal to Mountain or Hill changes a score. Any other text, or Cancel,
            ' skips the subrace part, but the general dwarf notes below still show.
            dwarfChoice = InputBox("Mountain or Hill:")
            If dwarfChoice = "Mountain" Then
                Dim Strength As Integer
                ' The check at the top of Start leaves only whole numbers in the boxes here.
                Strength = Convert.ToInt32(txtStrength.Text) + 2
                ' Writing the new value back to the box makes the bonus part of the score that
                ' Final later reads. Example: 15 becomes 17.
                txtStrength.Text = Strength.ToString
                MessageBox.Show("You have proficiency with light and medium armor")
                'if the user chooses hill dwarf over mountain
            ElseIf dwarfChoice = "Hill" Then
                Dim Wisdom As Integer
                Wisdom = Convert.ToInt32(txtWisdom.Text) + 1
                txtWisdom.Text = Wisdom.ToString
                MessageBox.Show("You gain 1 extra HP every level")
            End If

            ' Shown for every dwarf, whatever the subrace answer was.
            MessageBox.Show("In 'Speed'(top middle), put '25 ft'
In 'Features & Traits', write 'Darkvision, Dwarven Resillience,
    and Stonecunning'
In 'Other Proficiencies', you are proficient in 
    (Weapons: axes and hammers), (Tools: choice of artisans tools),
    (Lang.: Common and Dwarvish)")

            'elves
        ElseIf rdbElf.Checked = True Then
            Dim elfChoice As Object
            ' High, Wood and Drow each add 1 to a different score. Text matching none of them
            ' leaves every score as it was.
            elfChoice = InputBox("High, Wood, or Drow:")
            If elfChoice = "High" Then
                Dim Intelligence As Integer
                Intelligence = Convert.ToInt32(txtIntelligence.Text) + 1
                txtIntelligence.Text = Intelligence.ToString
                MessageBox.Show("You have proficiency with long/shortt bows and swords
You gain 1 cantrip from the wizard list. Intelligence is your spell class
You gain 1 additional language")
                'if the user chooses wood elf over high elf
            ElseIf elfChoice = "Wood" Then
                Dim Wisdom As Integer
                Wisdom = Convert.ToInt32(txtWisdom.Text) + 1
                txtWisdom.Text = Wisdom.ToString
                MessageBox.Show("You have proficiency with long/shortt bows and swords
Your speed is now 35 ft
In 'Features & Traits', write 'Mask of the Wild'")
                'if the user chooses drow over a higher elf
            ElseIf elfChoice = "Drow" Then
                Dim Charisma As Integer
                Charisma = Convert.ToInt32(txtCharisma.Text) + 1
                txtCharisma.Text = Charisma.ToString
                MessageBox.Show("In 'Features & Traits', write 'Superior Darkvision, Sunlight Sensitivity'
You know the cantrip 'Dancing Lights'
You have proficiency with rapiers, shortswords, and hand X.bows")
            End If
            ' Shown for every elf after any subrace message, so a Wood elf sees the 35 ft speed
            ' note first and then this 30 ft line.
            MessageBox.Show("In 'Speed'(top middle), put '30 ft'
In 'Features & Traits', write 'Darkvision, Keen Senses,
    Fey Ancestry, and Trance'
In 'Other Proficiencies', you are proficient in 
    (Lang.: Common and Elvish)")

            'halfings
        ElseIf rdbHalfling.Checked = True Then
            Dim halflingChoice As Object
            ' Lightfoot raises Charisma and Stout raises Constitution, each by 1. Any other answer
            ' changes no score, and the common halfling notes still follow.
            halflingChoice = InputBox("Lightfoot or Stout:")
            If halflingChoice = "Lightfoot" Then
                Dim Charisma As Integer
                Charisma = Convert.ToInt32(txtCharisma.Text) + 1
                txtCharisma.Text = Charisma.ToString
                MessageBox.Show("In 'Features & Traits', write 'Naturally Stealthy'")
                'if the user chooses stout halfling
            ElseIf halflingChoice = "Stout" Then
                Dim Constitution As Integer
                Constitution = Convert.ToInt32(txtConstitution.Text) + 1
                txtConstitution.Text = Constitution.ToString
                MessageBox.Show("In 'Features & Traits', write 'Stout Resillience'")
            End If
            MessageBox.Show("In 'Speed'(top middle), put '25 ft'
In 'Features & Traits', write 'Lucky, Brave,
    and Halfling Nimbleness'
In 'Other Proficiencies', you are proficient in 
    (Lang.: Common and Halfling)")

            'humans
        ElseIf rdbHuman.Checked = True Then
            'a point in each ability score
            Dim Strength As Integer
            ' Each of the six boxes is read, raised by 1 and written back in turn. Example: 15,
            ' 14, 13, 12, 10, 8 become 16, 15, 14, 13, 11, 9.
            Strength = Convert.ToInt32(txtStrength.Text) + 1
            txtStrength.Text = Strength.ToString
            Dim Dexterity As Integer
            Dexterity = Convert.ToInt32(txtDexterity.Text) + 1
            txtDexterity.Text = Dexterity.ToString
            Dim Constitution As Integer
            Constitution = Convert.ToInt32(txtConstitution.Text) + 1
            txtConstitution.Text = Constitution.ToString
            Dim Intelligence As Integer
            Intelligence = Convert.ToInt32(txtIntelligence.Text) + 1
            txtIntelligence.Text = Intelligence.ToString
            Dim Wisdom As Integer
            Wisdom = Convert.ToInt32(txtWisdom.Text) + 1
            txtWisdom.Text = Wisdom.ToString
            Dim Charisma As Integer
            Charisma = Convert.ToInt32(txtCharisma.Text) + 1
            txtCharisma.Text = Charisma.ToString
            MessageBox.Show("In 'Speed'(top middle), put '30 ft'
In 'Other Proficiencies', you are proficient in 
    (Lang.: Common + 1 other language)")
        End If
    End Sub

    ''' <summary>
    ''' Replaces each box with the score followed by its modifier, for example "15 +2". The boxes
    ''' then no longer hold plain numbers, so clicking this or Start again only asks for Step 2 until
    ''' Clear All is used.
    ''' </summary>
    Private Sub btnFinal_Click(sender As Object, e As EventArgs) Handles btnFinal.Click
        ' The same guard as in Start. Without it, Convert.ToInt32 below would throw on an empty
        ' box or on text already formatted by an earlier click on Final.
        If Not ScoresAreWholeNumbers() Then
            MessageBox.Show("You must fill out Step 2 before continuing!")
            Exit Sub
        End If
        Dim strV As Integer
        strV = Convert.ToInt32(txtStrength.Text)
        Dim strMod As Double
        ' Dividing with / yields a Double, and Int rounds down toward negative infinity, so odd
        ' scores below 10 round away from zero. Example: 15 gives 2.5 and then 2; 9 gives -0.5 and
        ' then -1; 8 gives -1.
        strMod = Int((strV - 10) / 2)
        ' The format "+0;-0" uses its first section for positive values and zero and its second
        ' for negatives, so 2 shows as +2, 0 as +0 and -1 as -1. Example: a score of 10 becomes
        ' "10 +0".
        txtStrength.Text = strV.ToString & " " & strMod.ToString("+0;-0")

        Dim dexV As Integer
        dexV = Convert.ToInt32(txtDexterity.Text)
        Dim dexMod As Double
        ' The same calculation as for Strength. Each box is read fully before it is overwritten
        ' and no block uses another's value, so the six blocks do not depend on each other's
        ' order.
        dexMod = Int((dexV - 10) / 2)
        txtDexterity.Text = dexV.ToString & " " & dexMod.ToString("+0;-0")

        Dim conV As Integer
        conV = Convert.ToInt32(txtConstitution.Text)
        Dim conMod As Double
        conMod = Int((conV - 10) / 2)
        txtConstitution.Text = conV.ToString & " " & conMod.ToString("+0;-0")

        Dim intV As Integer
        intV = Convert.ToInt32(txtIntelligence.Text)
        Dim intMod As Double
        intMod = Int((intV - 10) / 2)
        txtIntelligence.Text = intV.ToString & " " & intMod.ToString("+0;-0")

        Dim wisV As Integer
        wisV = Convert.ToInt32(txtWisdom.Text)
        Dim wisMod As Double
        wisMod = Int((wisV - 10) / 2)
        txtWisdom.Text = wisV.ToString & " " & wisMod.ToString("+0;-0")

        Dim chaV As Integer
        chaV = Convert.ToInt32(txtCharisma.Text)
        Dim chaMod As Double
        chaMod = Int((chaV - 10) / 2)
        txtCharisma.Text = chaV.ToString & " " & chaMod.ToString("+0;-0")
    End Sub

    ''' <summary>
    ''' Empty boxes fail the whole-number check, so Start and Final ask for Step 2 until new scores
    ''' are typed in. This is the only handler here that empties the boxes, which also discards any
    ''' racial bonuses Start added.
    ''' </summary>
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        txtStrength.Text = ""
        txtDexterity.Text = ""
        txtConstitution.Text = ""
        txtIntelligence.Text = ""
        txtWisdom.Text = ""
        txtCharisma.Text = ""
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' MessageBox.Show waits until the user dismisses it, so the goodbye appears before the
        ' form closes.
        MessageBox.Show("Thankyou, and Goodbye!")
        Me.Close()
    End Sub

    Private Sub btnMoreInfo_Click(sender As Object, e As EventArgs) Handles btnMoreInfo.Click
        ' Fixed reference text only. It reads no scores and does not depend on which step the user
        ' has reached.
        MessageBox.Show("At level 1, your proficiency bonus is +2.

If you have armor and/or shields in your equipment, that informationcan be found on pg. 145 of the PHB.

If you dont have any armor or shields, you will have an armor class of 10 + Dexterity Modifier.

You will write this info in the 'Armor Class' section (top middle).

Info on weapons can be found on pg. 149 of the PHB.

Your attack bonus is (if its a melee, use strength modifier; if its a ranged, use dexterity modifier) + your proficiency bonus if your are proficient.

For damage/type, you will add whatever dice roll the PHB pg. 149 states and your strength OR dexterity modifier if its melee or ranged, respectively.

This info will be written in the 'Attacks' section (middle).

Your initiative is your dexterity modifier. Write this in the 'Initiative' section (top middle)

Spell lists and info on spells begins on pg. 207 of the PHB")
    End Sub
End Class
