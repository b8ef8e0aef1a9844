' Tests of the three jobs through Form1 as the program builds it: start, open a save, save it back.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The tests build real Form1 instances and drive them through RaiseClick and reflection. Parallel
''' runs are off because one test shows forms and closes every open form but its own, which would
''' hit the forms of a test running beside it.
''' </summary>
Public Class FormTests
    ''' <summary>The 97 statistics in the order that ReadFile searches for them.</summary>
    Private Shared ReadOnly Names As String() = {
        "Winterhold Bounty", "Whiterun Bounty", "Tribal Orcs Bounty", "The Rift Bounty",
        "The Reach Bounty", "The Pale Bounty", "Hjaalmarch Bounty", "Haafingar Bounty",
        "Falkreath Bounty", "Eastmarch Bounty", "Mauls", "Werewolf Transformations",
        "Vampirism Cures", "Necks Bitten", "Days as a Werewolf", "Days as a Vampire",
        "Locations Discovered", "Dungeons Cleared", "Days Passed", "Hours Slept", "Hours Waiting",
        "Standing Stones Found", "Gold Found", "Most Gold Carried", "Chests Looted",
        "Skill Increases", "Skill Books Read", "Food Eaten", "Training Sessions", "Books Read",
        "Horses Owned", "Houses Owned", "Stores Invested In", "Barters", "Persuasions", "Bribes",
        "Intimidations", "Diseases Contracted", "Quests Completed", "Misc Objectives Completed",
        "Main Quests Completed", "Side Quests Completed", "The Companions Quests Completed",
        "College of Winterhold Quests Completed", "Thieves' Guild Quests Completed",
        "The Dark Brotherhood Quests Completed", "Civil War Quests Completed",
        "Daedric Quests Completed", "Questlines Completed", "People Killed", "Animals Killed",
        "Creatures Killed", "Undead Killed", "Daedra Killed", "Automatons Killed",
        "Critical Strikes", "Sneak Attacks", "Backstabs", "Weapons Disarmed", "Brawls Won",
        "Bunnies Slaughtered", "Spells Learned", "Dragon Souls Collected",
        "Words Of Power Learned", "Words Of Power Unlocked", "Shouts Learned", "Shouts Unlocked",
        "Shouts Mastered", "Times Shouted", "Soul Gems Used", "Souls Trapped", "Magic Items Made",
        "Weapons Improved", "Weapons Made", "Armor Improved", "Armor Made", "Potions Mixed",
        "Potions Used", "Poisons Mixed", "Poisons Used", "Ingredients Harvested",
        "Ingredients Eaten", "Nirnroots Found", "Wings Plucked", "Total Lifetime Bounty",
        "Largest Bounty", "Locks Picked", "Pockets Picked", "Items Pickpocketed", "Times Jailed",
        "Days Jailed", "Jail Escapes", "Items Stolen", "Assaults", "Murders", "Horses Stolen",
        "Trespasses"}

    ''' <summary>Each statistic's value in the test save; one is negative, and no two are equal.</summary>
    Private Shared ReadOnly Values As Integer() = Enumerable.Range(1, Names.Length).Select(Function(n) If(n = 50, -5, 1000 * n + 7)).ToArray()

    ''' <summary>
    ''' Input numbers run from 1 while Names and Values index from 0, so Input(form, 5) holds
    ''' Values(4).
    ''' </summary>
    Private Shared Function Input(form As Form1, n As Integer) As IntegerInput
        ' Find searches nested panels too, and Single throws unless exactly one control is named
        ' "ii" with that number.
        Return CType(form.Controls.Find("ii" & n, True).Single(), IntegerInput)
    End Function

    Private Shared Function BigEndian(value As Integer) As Byte()
        ' The bytes go most significant first, and And 255 keeps each shifted part in CByte's
        ' range for negatives: -5 gives FF FF FF FB.
        Return {CByte((value >> 24) And 255), CByte((value >> 16) And 255), CByte((value >> 8) And 255), CByte(value And 255)}
    End Function

    ''' <summary>
    ''' Writes a save that stores each statistic as a 16-bit big-endian length, the name, a category
    ''' byte and the 32-bit big-endian value, with other bytes before and between; returns its path
    ''' and, in offsets, where each value starts.
    ''' </summary>
    Private Shared Function NewSave(ByRef offsets As Long()) As String
        Dim path = IO.Path.GetTempFileName()
        offsets = New Long(Names.Length - 1) {}
        Using data As New FileStream(path, FileMode.Create)
            For i = 0 To Names.Length - 1
                ' The filler length cycles through 3 to 7 bytes, so values don't sit at a fixed
                ' stride. For i = 0 that is 3 bytes, then a 2-byte length, the 17-byte "Winterhold
                ' Bounty" and a category byte, so offsets(0) is 23.
                data.Write(Enumerable.Repeat(CByte(&HC3), 3 + i Mod 5).ToArray(), 0, 3 + i Mod 5)
                Dim name = Text.Encoding.ASCII.GetBytes(Names(i))
                ' The high length byte is always 0, which holds only because every name is shorter
                ' than 256 bytes.
                data.Write({0, CByte(name.Length)}, 0, 2)
                data.Write(name, 0, name.Length)
                data.WriteByte(CByte(i Mod 4))
                ' The position is taken before the value is written, so each offset is the value's
                ' first byte.
                offsets(i) = data.Position
                data.Write(BigEndian(Values(i)), 0, 4)
            Next
            ' Trailing bytes keep the last value away from the end of the file.
            data.Write({&HC3, &HC3}, 0, 2)
        End Using
        Return path
    End Function

    ''' <summary>Does what Open does once the user has chosen the file: ButtonItem1Click's dialog is modal.</summary>
    Private Shared Sub Open(form As Form1, path As String)
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' GetField returns Nothing if Form1 has no such private field, and then SetValue throws a
        ' NullReferenceException, so this must match Form1's member names.
        GetType(Form1).GetField("FilePath", flags).SetValue(form, path)
        GetType(Form1).GetMethod("ReadFile", flags).Invoke(form, Nothing)
    End Sub

    <Fact>
    Public Sub StartShowsThreeTabsOfInputsWithTheFirstShownAndAMenuWithOpenAndSave()
        Using form As New Form1()
            form.Show()
            Dim tabs = form.RibbonControl1.Items.Cast(Of RibbonTabItem)().ToArray()
            ' The tabs come in the order of Items, which is not the order of the panel numbers.
            Assert.Equal(New RibbonPanel() {form.RibbonPanel3, form.RibbonPanel2, form.RibbonPanel4}, tabs.Select(Function(t) t.Panel))
            ' 36 + 36 + 25 = 97, one input for each entry of Names.
            Assert.Equal({36, 36, 25}, tabs.Select(Function(t) CountInputs(t.Panel)))
            Assert.Equal({True, False, False}, tabs.Select(Function(t) t.Panel.Visible))
            Assert.True(form.RibbonControl1.QuickToolbarItems.Contains(form.Office2007StartButton1))
            Assert.Equal({"Open", "Save"}, form.Office2007StartButton1.SubItems.Select(Function(i) i.Text))
        End Using
    End Sub

    Private Shared Function CountInputs(panel As Control) As Integer
        ' The recursion reaches inputs inside group panels, but it does not look inside an
        ' IntegerInput's own children.
        Return panel.Controls.Cast(Of Control)().Sum(Function(c) If(TypeOf c Is IntegerInput, 1, CountInputs(c)))
    End Function

    <Fact>
    Public Sub EachInputSitsBesideItsStatisticsName()
        Using form As New Form1()
            Dim shown = Enumerable.Range(1, Names.Length).Select(
                Function(n)
                    Dim box = Input(form, n)
                    ' The label taken is the rightmost one left of the box whose top is within 10
                    ' pixels of the box's top. First throws if there is none.
                    Dim label = box.Parent.Controls.OfType(Of LabelX)().
                        Where(Function(l) l.Left < box.Left AndAlso Math.Abs(l.Top - box.Top) <= 10).
                        OrderByDescending(Function(l) l.Left).First()
                    ' Splitting on spaces and line breaks and rejoining makes a label wrapped over
                    ' lines match its one-line name.
                    Return String.Join(" ", label.Text.Split({" "c, ChrW(13), ChrW(10)}, StringSplitOptions.RemoveEmptyEntries))
                End Function)
            Assert.Equal(Names, shown)
        End Using
    End Sub

    <Fact>
    Public Sub OpenShowsTheValueStoredAfterEachStatisticsName()
        Dim offsets As Long() = Nothing
        Dim path = NewSave(offsets)
        Using form As New Form1()
            Open(form, path)
            ' Value parses each box's Text. Statistic 50 holds -5, which checks that the sign
            ' survives the read.
            Assert.Equal(Values, Enumerable.Range(1, Names.Length).Select(Function(n) Input(form, n).Value))

            ' Open again, and cancel the dialog: the open file and its values stay.
            form.Show()
            ' RaiseClick blocks while the modal dialog runs. This timer ticks after 200 ms and
            ' closes every open form other than the test form, so the dialog ends as a cancel.
            Dim cancel As New Timer With {.Interval = 200, .Enabled = True}
            AddHandler cancel.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList().ForEach(Sub(f) f.Close())
            form.ButtonItem1.RaiseClick()
            cancel.Dispose()
            Assert.Equal(Values, Enumerable.Range(1, Names.Length).Select(Function(n) Input(form, n).Value))
        End Using
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub SaveWritesEditedValuesAtTheirOffsetsAndNothingElse()
        Dim offsets As Long() = Nothing
        Dim path = NewSave(offsets)
        Dim expected = File.ReadAllBytes(path)
        ' ToArray copies the array, so Values keeps the figures that NewSave wrote.
        Dim edited = Values.ToArray()
        edited(4) = 123456
        edited(39) = -42
        edited(89) = 7
        Using form As New Form1()
            Open(form, path)
            Input(form, 5).Text = edited(4).ToString()
            ' The text is typed as "-42" to check that a negative value is written back in
            ' big-endian form.
            Input(form, 40).Text = "-42"
            Input(form, 90).Text = edited(89).ToString()
            form.ButtonItem2.RaiseClick()
        End Using
        For Each i In {4, 39, 89}
            ' Only these three 4-byte spans differ from the original file. Any other byte that
            ' Save changed makes the comparison fail.
            BigEndian(edited(i)).CopyTo(expected, offsets(i))
        Next
        Assert.Equal(expected, File.ReadAllBytes(path))
        Using form As New Form1()
            ' Opening the saved file again checks that the edits read back as written.
            Open(form, path)
            Assert.Equal(edited, Enumerable.Range(1, Names.Length).Select(Function(n) Input(form, n).Value))
        End Using

        File.Delete(path)

        ' Save before any Open has no file to write to: it does nothing and the program goes on.
        Using form As New Form1()
            ' With no Open, no file path has been set. The test passes if this click throws
            ' nothing.
            form.ButtonItem2.RaiseClick()
        End Using
    End Sub
End Class
