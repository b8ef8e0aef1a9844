' Reads a fixed list of 97 named counters from the file at FilePath and shows each one in the
' form. For every counter, ReadFile finds the counter's text label, steps one byte past where the
' search leaves the reader, stores that byte offset in the matching StatsN field and reads a
' big-endian 32-bit integer into the matching iiN control. The StatsN fields are form state that
' hold one offset per counter, and they are filled in the same order as the controls. FilePath
' must name a readable file before ReadFile runs, and the reader is closed whether the reads
' succeed or throw.
#Region "Imports"
Imports DevComponents.DotNetBar
Imports System.IO
Imports PackageIO
#End Region

Partial Public Class Form1
    Inherits Office2007RibbonForm

    ''' <summary>
    ''' Runs 97 search, step, record and read blocks in a fixed order on one reader, and each block
    ''' starts from wherever the previous block left Position. There is no Catch, so an exception
    ''' leaves the method after the Finally closes the reader. Controls and Stats fields that were
    ''' already set keep their new values, and later ones keep what they held before.
    ''' </summary>
    Private Sub ReadFile()
        ' Opens the file for reading only, while FileShare.ReadWrite lets other handles read and
        ' write the same file while this reader has it open. Endian.Big makes every ReadInt32
        ' below treat the first of its four bytes as the most significant.
        Dim r As New Reader(Me.FilePath, Endian.Big, 0L, FileAccess.Read, FileShare.ReadWrite)
        Try
            ' ReturnOnlyFirst stops at the first match, so if the label text occurs more than
            ' once, only the first occurrence that the search reaches is used. The lines that
            ' follow rely on the search leaving Position at a fixed distance from the stored
            ' value.
            r.SearchString("Winterhold Bounty", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            ' Skips the single byte between where the search leaves Position and the stored
            ' number. A gap of any other size would shift every offset and value read here. For
            ' example, if the search leaves Position at 1000, the value is taken from bytes 1001
            ' to 1004.
            r.Position += 1
            ' Records the offset before the read, because ReadInt32 moves Position four bytes
            ' forward. If the value starts at 1001, reading first would leave 1005 here instead of
            ' 1001.
            Stats1 = r.Position
            ' Reads four big-endian bytes as a signed integer and assigns it to Text through an
            ' implicit Integer to String conversion. Bytes 00 00 01 2C give 300, and FF FF FF FF
            ' gives -1, because nothing here limits the range.
            ii1.Text = r.ReadInt32
            ' Each remaining block repeats the same four steps with the next label, the next
            ' StatsN field and the next iiN control. The numeric suffix of the field and of the
            ' control must match each other and follow the order of the labels.
            r.SearchString("Whiterun Bounty", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats2 = r.Position
            ii2.Text = r.ReadInt32
            r.SearchString("Tribal Orcs Bounty", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats3 = r.Position
            ii3.Text = r.ReadInt32
            r.SearchString("The Rift Bounty", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats4 = r.Position
            ii4.Text = r.ReadInt32
            r.SearchString("The Reach Bounty", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats5 = r.Position
            ii5.Text = r.ReadInt32
            r.SearchString("The Pale Bounty", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats6 = r.Position
            ii6.Text = r.ReadInt32
            r.SearchString("Hjaalmarch Bounty", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats7 = r.Position
            ii7.Text = r.ReadInt32
            r.SearchString("Haafingar Bounty", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats8 = r.Position
            ii8.Text = r.ReadInt32
            r.SearchString("Falkreath Bounty", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats9 = r.Position
            ii9.Text = r.ReadInt32
            r.SearchString("Eastmarch Bounty", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats10 = r.Position
            ii10.Text = r.ReadInt32
            ' From here the labels no longer end in Bounty, but the pattern and the one-byte step
            ' stay the same. Every value is read as a signed 32-bit integer, whatever it counts.
            r.SearchString("Mauls", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats11 = r.Position
            ii11.Text = r.ReadInt32
            ' Like every other block, this one writes its offset to a single fixed field. Calling
            ' ReadFile again for another file overwrites Stats12 and the other fields block by
            ' block, so offsets from the earlier file are replaced only up to the point where a
            ' failure stops the method.
            r.SearchString("Werewolf Transformations", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats12 = r.Position
            ii12.Text = r.ReadInt32
            r.SearchString("Vampirism Cures", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats13 = r.Position
            ii13.Text = r.ReadInt32
            r.SearchString("Necks Bitten", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats14 = r.Position
            ii14.Text = r.ReadInt32
            r.SearchString("Days as a Werewolf", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats15 = r.Position
            ii15.Text = r.ReadInt32
            r.SearchString("Days as a Vampire", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats16 = r.Position
            ii16.Text = r.ReadInt32
            r.SearchString("Locations Discovered", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats17 = r.Position
            ii17.Text = r.ReadInt32
            r.SearchString("Dungeons Cleared", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats18 = r.Position
            ii18.Text = r.ReadInt32
            r.SearchString("Days Passed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats19 = r.Position
            ii19.Text = r.ReadInt32
            r.SearchString("Hours Slept", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats20 = r.Position
            ii20.Text = r.ReadInt32
            r.SearchString("Hours Waiting", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats21 = r.Position
            ii21.Text = r.ReadInt32
            r.SearchString("Standing Stones Found", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats22 = r.Position
            ii22.Text = r.ReadInt32
            r.SearchString("Gold Found", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats23 = r.Position
            ii23.Text = r.ReadInt32
            r.SearchString("Most Gold Carried", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats24 = r.Position
            ii24.Text = r.ReadInt32
            r.SearchString("Chests Looted", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats25 = r.Position
            ii25.Text = r.ReadInt32
            r.SearchString("Skill Increases", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats26 = r.Position
            ii26.Text = r.ReadInt32
            ' The label Skill Books Read ends with the text Books Read, which a later block
            ' searches for. Keep the two blocks in this order.
            r.SearchString("Skill Books Read", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats27 = r.Position
            ii27.Text = r.ReadInt32
            r.SearchString("Food Eaten", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats28 = r.Position
            ii28.Text = r.ReadInt32
            r.SearchString("Training Sessions", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats29 = r.Position
            ii29.Text = r.ReadInt32
            ' Books Read is the tail of the Skill Books Read label searched earlier, so which
            ' occurrence ReturnOnlyFirst returns depends on where the search begins. If the search
            ' starts at the current position, the earlier block has already moved past the longer
            ' label. Placing this block before that one could then match inside the longer label
            ' instead.
            r.SearchString("Books Read", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats30 = r.Position
            ii30.Text = r.ReadInt32
            r.SearchString("Horses Owned", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats31 = r.Position
            ii31.Text = r.ReadInt32
            r.SearchString("Houses Owned", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats32 = r.Position
            ii32.Text = r.ReadInt32
            r.SearchString("Stores Invested In", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats33 = r.Position
            ii33.Text = r.ReadInt32
            ' Barters, like Mauls, Bribes, Assaults and Murders, is a single-word label. If the
            ' search reaches any other occurrence of the same bytes first, the four bytes after
            ' that occurrence are read instead.
            r.SearchString("Barters", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats34 = r.Position
            ii34.Text = r.ReadInt32
            r.SearchString("Persuasions", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats35 = r.Position
            ii35.Text = r.ReadInt32
            r.SearchString("Bribes", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats36 = r.Position
            ii36.Text = r.ReadInt32
            r.SearchString("Intimidations", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats37 = r.Position
            ii37.Text = r.ReadInt32
            r.SearchString("Diseases Contracted", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats38 = r.Position
            ii38.Text = r.ReadInt32
            ' Quests Completed is also the ending of the Main, Side and guild quest labels
            ' searched in the blocks that follow. Which bytes this block and those blocks read
            ' depends on where each search begins and on this block staying ahead of them.
            r.SearchString("Quests Completed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats39 = r.Position
            ii39.Text = r.ReadInt32
            r.SearchString("Misc Objectives Completed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats40 = r.Position
            ii40.Text = r.ReadInt32
            ' This label and the longer quest labels after it each contain Quests Completed as
            ' their tail. A search for the full text cannot match inside a different label, so
            ' only the shorter label searched just before is exposed to the first-match rule.
            r.SearchString("Main Quests Completed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats41 = r.Position
            ii41.Text = r.ReadInt32
            r.SearchString("Side Quests Completed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats42 = r.Position
            ii42.Text = r.ReadInt32
            r.SearchString("The Companions Quests Completed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats43 = r.Position
            ii43.Text = r.ReadInt32
            r.SearchString("College of Winterhold Quests Completed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats44 = r.Position
            ii44.Text = r.ReadInt32
            r.SearchString("Thieves' Guild Quests Completed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats45 = r.Position
            ii45.Text = r.ReadInt32
            r.SearchString("The Dark Brotherhood Quests Completed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats46 = r.Position
            ii46.Text = r.ReadInt32
            r.SearchString("Civil War Quests Completed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats47 = r.Position
            ii47.Text = r.ReadInt32
            r.SearchString("Daedric Quests Completed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats48 = r.Position
            ii48.Text = r.ReadInt32
            r.SearchString("Questlines Completed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats49 = r.Position
            ii49.Text = r.ReadInt32
            ' The kill counters that start here follow the same one-byte step. A label that sits
            ' within the last four bytes of the file leaves fewer than four bytes after the
            ' recorded offset, which is too few for a full value.
            r.SearchString("People Killed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats50 = r.Position
            ii50.Text = r.ReadInt32
            r.SearchString("Animals Killed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats51 = r.Position
            ii51.Text = r.ReadInt32
            r.SearchString("Creatures Killed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats52 = r.Position
            ii52.Text = r.ReadInt32
            r.SearchString("Undead Killed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats53 = r.Position
            ii53.Text = r.ReadInt32
            r.SearchString("Daedra Killed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats54 = r.Position
            ii54.Text = r.ReadInt32
            r.SearchString("Automatons Killed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats55 = r.Position
            ii55.Text = r.ReadInt32
            r.SearchString("Critical Strikes", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats56 = r.Position
            ii56.Text = r.ReadInt32
            r.SearchString("Sneak Attacks", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats57 = r.Position
            ii57.Text = r.ReadInt32
            r.SearchString("Backstabs", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats58 = r.Position
            ii58.Text = r.ReadInt32
            r.SearchString("Weapons Disarmed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats59 = r.Position
            ii59.Text = r.ReadInt32
            r.SearchString("Brawls Won", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats60 = r.Position
            ii60.Text = r.ReadInt32
            ' Any value, including zero or a negative number, is shown as it is read. Nothing here
            ' checks the range of a value before it reaches its control.
            r.SearchString("Bunnies Slaughtered", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats61 = r.Position
            ii61.Text = r.ReadInt32
            r.SearchString("Spells Learned", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats62 = r.Position
            ii62.Text = r.ReadInt32
            r.SearchString("Dragon Souls Collected", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats63 = r.Position
            ii63.Text = r.ReadInt32
            r.SearchString("Words Of Power Learned", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats64 = r.Position
            ii64.Text = r.ReadInt32
            r.SearchString("Words Of Power Unlocked", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats65 = r.Position
            ii65.Text = r.ReadInt32
            r.SearchString("Shouts Learned", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats66 = r.Position
            ii66.Text = r.ReadInt32
            r.SearchString("Shouts Unlocked", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats67 = r.Position
            ii67.Text = r.ReadInt32
            r.SearchString("Shouts Mastered", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats68 = r.Position
            ii68.Text = r.ReadInt32
            r.SearchString("Times Shouted", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats69 = r.Position
            ii69.Text = r.ReadInt32
            ' Adding a counter means adding a label search, a new StatsN field and a new iiN
            ' control together, placed so that the suffix numbering stays continuous. The blocks
            ' after it would otherwise pair offsets and controls by the wrong number.
            r.SearchString("Soul Gems Used", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats70 = r.Position
            ii70.Text = r.ReadInt32
            r.SearchString("Souls Trapped", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats71 = r.Position
            ii71.Text = r.ReadInt32
            r.SearchString("Magic Items Made", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats72 = r.Position
            ii72.Text = r.ReadInt32
            r.SearchString("Weapons Improved", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats73 = r.Position
            ii73.Text = r.ReadInt32
            r.SearchString("Weapons Made", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats74 = r.Position
            ii74.Text = r.ReadInt32
            r.SearchString("Armor Improved", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats75 = r.Position
            ii75.Text = r.ReadInt32
            r.SearchString("Armor Made", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats76 = r.Position
            ii76.Text = r.ReadInt32
            r.SearchString("Potions Mixed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats77 = r.Position
            ii77.Text = r.ReadInt32
            r.SearchString("Potions Used", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats78 = r.Position
            ii78.Text = r.ReadInt32
            r.SearchString("Poisons Mixed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats79 = r.Position
            ii79.Text = r.ReadInt32
            r.SearchString("Poisons Used", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats80 = r.Position
            ii80.Text = r.ReadInt32
            r.SearchString("Ingredients Harvested", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats81 = r.Position
            ii81.Text = r.ReadInt32
            r.SearchString("Ingredients Eaten", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats82 = r.Position
            ii82.Text = r.ReadInt32
            r.SearchString("Nirnroots Found", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats83 = r.Position
            ii83.Text = r.ReadInt32
            r.SearchString("Wings Plucked", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats84 = r.Position
            ii84.Text = r.ReadInt32
            ' Total Lifetime Bounty and Largest Bounty share the Bounty ending with the ten labels
            ' at the top, but neither label is contained in any of those and none of those is
            ' contained in either. Each search can therefore match only its own text.
            r.SearchString("Total Lifetime Bounty", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats85 = r.Position
            ii85.Text = r.ReadInt32
            r.SearchString("Largest Bounty", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats86 = r.Position
            ii86.Text = r.ReadInt32
            r.SearchString("Locks Picked", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats87 = r.Position
            ii87.Text = r.ReadInt32
            r.SearchString("Pockets Picked", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats88 = r.Position
            ii88.Text = r.ReadInt32
            r.SearchString("Items Pickpocketed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats89 = r.Position
            ii89.Text = r.ReadInt32
            ' If a search here finds nothing or a read fails, only the blocks before this one have
            ' updated their controls and Stats fields. The rest keep the values from the previous
            ' call or their initial values.
            r.SearchString("Times Jailed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats90 = r.Position
            ii90.Text = r.ReadInt32
            r.SearchString("Days Jailed", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats91 = r.Position
            ii91.Text = r.ReadInt32
            r.SearchString("Jail Escapes", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats92 = r.Position
            ii92.Text = r.ReadInt32
            r.SearchString("Items Stolen", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats93 = r.Position
            ii93.Text = r.ReadInt32
            ' Assaults is a short label, so the first-match rule described for Barters applies
            ' here as well.
            r.SearchString("Assaults", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats94 = r.Position
            ii94.Text = r.ReadInt32
            r.SearchString("Murders", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats95 = r.Position
            ii95.Text = r.ReadInt32
            r.SearchString("Horses Stolen", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats96 = r.Position
            ii96.Text = r.ReadInt32
            ' This is the last block. After it, Position sits four bytes past Stats97, and nothing
            ' more is read before the Finally closes the reader, so bytes beyond the last value
            ' are never examined.
            r.SearchString("Trespasses", SearchType.ReturnOnlyFirst, StringType.Null, -1L, True, -1L, False)
            r.Position += 1
            Stats97 = r.Position
            ii97.Text = r.ReadInt32
        Finally
            ' Closes the reader once all 97 values have been read and their offsets stored, and also
            ' when a label is missing or the file ends early, so the file is not left open.
            r.Close(True, False)
        End Try
    End Sub
End Class
