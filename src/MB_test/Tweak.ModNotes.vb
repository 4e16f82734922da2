' Maps a label naming a game module and version to a fixed block of note text for users, saying
' which tweaks are disabled or work differently for that tweak database. The lookup is a default,
' read-only property on a nested structure, indexed by a string, so a caller holding an instance
' writes instance(label) and gets a String back. The property reads no instance data and keeps no
' state between calls, so the result depends only on the label passed in. A label that matches no
' case, including Nothing or an empty string, gets the generic fallback sentence.
Namespace MB_test
Partial Public Class Tweak
#Region "Mod Notes"
    Partial Public Structure _ModNotes

        ''' <summary>
        ''' Default lets callers leave out the property name, so instance(label) and
        ''' instance.Notes(label) are the same call. With ReadOnly and only a Get, the note texts
        ''' cannot be replaced through this property; supporting another module means adding a Case
        ''' below.
        ''' </summary>
        Default Public ReadOnly Property Notes(ByVal modType As String) As String
            Get
                ' Assigning to the property name sets the value returned when Get ends, so this
                ' fallback stands whenever no Case below overwrites it. VB string comparison
                ' treats Nothing as an empty string, and no Case label is empty, so a Nothing
                ' argument gets this text rather than an exception.
                Notes = "(no notes for this tweak database)"

                ' Each Case is an exact match on the whole string under the project's Option
                ' Compare setting, and the first matching Case wins. The labels have two spaces
                ' after the colon and two before a parenthesised suffix, so a label built with one
                ' space after the colon matches nothing and returns the fallback. Whatever
                ' supplies labels to this property must produce these strings character for
                ' character.
                Select Case modType

                    ' This case and the next return the same sentence, but each is its own
                    ' literal, so editing one leaves the other unchanged.
                    Case "WARBAND:  Native 1.143  (default)"
                        Notes = "All tweaks should be working with Warband Native!"

                    Case "WARBAND:  Native 1.134"
                        Notes = "All tweaks should be working with Warband Native!"

                    ' In the note texts, vbCrLf & vbCrLf puts a blank line between paragraphs and
                    ' before each numbered item, and a doubled quote inside a literal shows as one
                    ' quote character. The trailing & _ carries one expression across source
                    ' lines, so the whole note is a single String built by concatenation each time
                    ' the case runs.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Notes = "1257 AD makes numerous changes to the original Native code. As " & _
                            "a result, there are several tweaks that will not work with this mod " & _
                            "(see below). " & vbCrLf & vbCrLf & "Note: The building time for " & _
                            "improvements will be about half of what TweakMB displays in the table " & _
                            "of estimated build times." & _
                            vbCrLf & vbCrLf & "The following tweaks are intentionally disabled in " & _
                            "this tweak database: " & vbCrLf & vbCrLf & "1)  Add ""Meet with " & _
                            "Elder/Guildmaster"" to menu (already built in to mod)" & vbCrLf & _
                            vbCrLf & "2)  Most troop wage tweaks (mod handles differently from " & _
                            "Native)" & vbCrLf & vbCrLf & "3)  Bandit party limits (too many new " & _
                            "parties in mod)" & vbCrLf & vbCrLf & "4)  ""We hang deserters in this " & _
                            "company"" (already built in to mod)" & vbCrLf & vbCrLf & "5)  Enemy " & _
                            "run-away time (not sure which one the mod uses)" & vbCrLf & vbCrLf & _
                            "6)  Player's Kingdom color (mod handles differently from Native)"

                    ' The item numbers are typed into the text by hand, so inserting or removing
                    ' an item means renumbering the items after it.
                    Case "WARBAND:  Brytenwalda 1.332"
                        Notes = "Brytenwalda makes numerous changes to the original Native code. As " & _
                            "a result, there are several tweaks that will not work with this mod " & _
                            "(see below). " & vbCrLf & _
                            vbCrLf & "The following tweaks are intentionally disabled in " & _
                            "this tweak database: " & vbCrLf & vbCrLf & "1)  Add ""Meet with " & _
                            "Elder/Guildmaster"" to menu (already built in to mod)" & vbCrLf & _
                            vbCrLf & "2)  Party size/morale (mod handles differently from Native)" & _
                            vbCrLf & vbCrLf & "3)  Bandit party limits (too many new parties in mod)"

                    ' Uses the same wording as the other lists of disabled tweaks but has no
                    ' opening paragraph; the note begins directly with the numbered list.
                    Case "WARBAND:  Custom Commander 1.326"
                        Notes = "The following tweaks are intentionally disabled in this tweak " & _
                            "database: " & vbCrLf & vbCrLf & "1)  Add ""Meet with Elder/Guildmaster"" " & _
                            "to menu (already built in to mod)" & vbCrLf & vbCrLf & "2)  Reinforcement " & _
                            "waves/thresholds (mod has built in options for handling this)" & vbCrLf & _
                            vbCrLf & "3)  ""We hang deserters in this company"" (already built in to mod)"

                    ' The shortest list, with a single disabled item.
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Notes = "The following tweaks are intentionally disabled in this tweak " & _
                            "database: " & vbCrLf & vbCrLf & "1)  Add ""Meet with Elder/Guildmaster"" " & _
                            "to menu (already built in to mod)"

                    ' The text says a displayed value is multiplied by 4 and added to morale, so a
                    ' displayed value of 5 would mean a morale change of +20. That arithmetic
                    ' exists only in this message; nothing here computes it.
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Notes = "This tweak database will work with both Floris Expanded and Basic." & _
                            vbCrLf & vbCrLf & "Note: The ""morale loss for each hero"" actually " & _
                            "increases your morale in this mod. The value you see displayed is " & _
                            "multiplied by 4 and added to your current morale." & vbCrLf & _
                            vbCrLf & "The following tweaks are intentionally disabled in this " & _
                            "tweak database: " & vbCrLf & vbCrLf & "1)  Add ""Meet with Elder/" & _
                            "Guildmaster"" to menu (already built in to mod)" & vbCrLf & vbCrLf & _
                            "2)  Reinforcement waves/thresholds (mod has built in options for " & _
                            "handling this)" & vbCrLf & vbCrLf & "3)  ""We hang deserters in this " & _
                            "company"" (already built in to mod)"

                    ' Matches the previous case's text through item 3, then adds a fourth item;
                    ' the two literals are separate, so wording they share must be edited in both.
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Notes = "This tweak database will work with both Floris Expanded and Basic." & _
                            vbCrLf & vbCrLf & "Note: The ""morale loss for each hero"" actually " & _
                            "increases your morale in this mod. The value you see displayed is " & _
                            "multiplied by 4 and added to your current morale." & vbCrLf & _
                            vbCrLf & "The following tweaks are intentionally disabled in this " & _
                            "tweak database: " & vbCrLf & vbCrLf & "1)  Add ""Meet with Elder/" & _
                            "Guildmaster"" to menu (already built in to mod)" & vbCrLf & vbCrLf & _
                            "2)  Reinforcement waves/thresholds (mod has built in options for " & _
                            "handling this)" & vbCrLf & vbCrLf & "3)  ""We hang deserters in this " & _
                            "company"" (already built in to mod)" & _
                            vbCrLf & vbCrLf & "4)  Merchant thresholds/gold (mod handles differently " & _
                            "in this version)"

                    ' This label and the next two return identical texts. The label spells the
                    ' module name differently from the note body, and only the label's spelling
                    ' takes part in matching.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Notes = "Prophecy of Pendor is a very large mod that changes many parts of " & _
                            "the standard game. Some of the tweak descriptions in TweakMB may not " & _
                            "match exactly what is actually in the mod, but the tweaks themselves " & _
                            "should still work. Please see the other notes below:" & vbCrLf & _
                            vbCrLf & "Fief income - Prosperity can go over 100 in this mod. The " & _
                            "income values TweakMB shows in the Fief Income table are only about " & _
                            "1/5th of what you will actually receive in game, assuming you set the " & _
                            "prosperity level correctly." & vbCrLf & vbCrLf & "Disable companion " & _
                            "interaction - Several references to this tweak have been removed in " & _
                            "this mod, so it may not work fully as expected" & vbCrLf & _
                            vbCrLf & "The following tweaks are intentionally disabled in this " & _
                            "tweak database: " & vbCrLf & vbCrLf & "1)  Add ""Meet with Elder"" to " & _
                            "menu (already built in to mod)" & vbCrLf & vbCrLf & "2)  ""We hang " & _
                            "deserters in this company"" (not able to locate)" & vbCrLf & vbCrLf & _
                            "3)  Bandit parties/spawn time (easy enough to tweak, but a whole new " & _
                            "form would have to be designed to accomodate the new parties)" & _
                            vbCrLf & vbCrLf & "4)  Several prosperity tweaks (not able to locate)" & _
                            vbCrLf & vbCrLf & "5)  Enemy run-away time (not sure which one the " & _
                            "mod uses)"

                    ' Repeats the preceding note text under a different version label.
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Notes = "Prophecy of Pendor is a very large mod that changes many parts of " & _
                            "the standard game. Some of the tweak descriptions in TweakMB may not " & _
                            "match exactly what is actually in the mod, but the tweaks themselves " & _
                            "should still work. Please see the other notes below:" & vbCrLf & _
                            vbCrLf & "Fief income - Prosperity can go over 100 in this mod. The " & _
                            "income values TweakMB shows in the Fief Income table are only about " & _
                            "1/5th of what you will actually receive in game, assuming you set the " & _
                            "prosperity level correctly." & vbCrLf & vbCrLf & "Disable companion " & _
                            "interaction - Several references to this tweak have been removed in " & _
                            "this mod, so it may not work fully as expected" & vbCrLf & _
                            vbCrLf & "The following tweaks are intentionally disabled in this " & _
                            "tweak database: " & vbCrLf & vbCrLf & "1)  Add ""Meet with Elder"" to " & _
                            "menu (already built in to mod)" & vbCrLf & vbCrLf & "2)  ""We hang " & _
                            "deserters in this company"" (not able to locate)" & vbCrLf & vbCrLf & _
                            "3)  Bandit parties/spawn time (easy enough to tweak, but a whole new " & _
                            "form would have to be designed to accomodate the new parties)" & _
                            vbCrLf & vbCrLf & "4)  Several prosperity tweaks (not able to locate)" & _
                            vbCrLf & vbCrLf & "5)  Enemy run-away time (not sure which one the " & _
                            "mod uses)"

                    ' The version range is part of one literal string, not a range test, so a
                    ' caller passing one version from inside that range does not match and gets
                    ' the fallback.
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Notes = "Prophecy of Pendor is a very large mod that changes many parts of " & _
                            "the standard game. Some of the tweak descriptions in TweakMB may not " & _
                            "match exactly what is actually in the mod, but the tweaks themselves " & _
                            "should still work. Please see the other notes below:" & vbCrLf & _
                            vbCrLf & "Fief income - Prosperity can go over 100 in this mod. The " & _
                            "income values TweakMB shows in the Fief Income table are only about " & _
                            "1/5th of what you will actually receive in game, assuming you set the " & _
                            "prosperity level correctly." & vbCrLf & vbCrLf & "Disable companion " & _
                            "interaction - Several references to this tweak have been removed in " & _
                            "this mod, so it may not work fully as expected" & vbCrLf & _
                            vbCrLf & "The following tweaks are intentionally disabled in this " & _
                            "tweak database: " & vbCrLf & vbCrLf & "1)  Add ""Meet with Elder"" to " & _
                            "menu (already built in to mod)" & vbCrLf & vbCrLf & "2)  ""We hang " & _
                            "deserters in this company"" (not able to locate)" & vbCrLf & vbCrLf & _
                            "3)  Bandit parties/spawn time (easy enough to tweak, but a whole new " & _
                            "form would have to be designed to accomodate the new parties)" & _
                            vbCrLf & vbCrLf & "4)  Several prosperity tweaks (not able to locate)" & _
                            vbCrLf & vbCrLf & "5)  Enemy run-away time (not sure which one the " & _
                            "mod uses)"

                    ' A different game prefix with its own default suffix; this note names the few
                    ' tweaks said to work rather than the disabled ones.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Notes = "The vast majority of WF&S tweaks will be disabled until the module " & _
                            "system is released. However, a small handful of tweaks are currently " & _
                            "working, including battle continuation, disable companion " & _
                            "complaints/leaving, party size/morale, tavern keepers buy prisoners, " & _
                            "and faction colors."

                    ' The last Case; a label not matched by this point leaves the Select with the
                    ' fallback text set at the start of the Get.
                    Case "M&B:  Native 1.011  (default)"
                        Notes = "Most tweaks should be working with M&B Native. Some Warband-only " & _
                            "tweaks will be disabled (ie, enterprise tweaks, fief income tweaks, etc)."

                End Select
            End Get

        End Property
    End Structure
#End Region
End Class
End Namespace
