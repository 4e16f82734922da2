' Supplies per-mod integer constants for game tweaks: three forest start positions on the
' battle-map-size structure, and a field value for six of the skills on the skills structure.
' Every getter reads frmMain.modType again on each access and matches it against a fixed list of
' thirteen mod labels, so the result follows whichever mod is selected at that moment, not
' anything stored in the structure. No property reads instance state, so any instance, even a
' freshly declared one, gives the same numbers. The skills structure also holds two parallel sets
' of public String fields, which nothing in this file reads or writes.
Namespace MB_test
Partial Public Class Tweak


#Region "Structures"

#Region "Battlemapsize struct"
    Partial Structure _BattleMapSize

#Region "Plains, Forests and Desert"


        ''' <summary>
        ''' Returns 21 when the selected mod is 1257 AD 0.95pre10 or Brytenwalda 1.332, and 13 for
        ''' the other eleven listed labels. For example, with modType set to "WARBAND:  Diplomacy
        ''' 3.3.2" the getter returns 13. The two sibling properties below repeat this mapping case
        ''' by case, so changing one mod's value here leaves SnowForestStartPos and
        ''' DesertForestStartPos unchanged unless they are edited too.
        ''' </summary>
        Public ReadOnly Property PlainForestStartPos As Integer
            Get
                ' Select Case compares the whole string, so a label matches only when every
                ' character agrees, including the two spaces after the colon and before
                ' "(default)". Whether letter case matters depends on the project's Option Compare
                ' setting, not on this code.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 13

                    ' Native 1.134 returns the same 13 as Native 1.143, so both Native Warband
                    ' labels behave alike for this property.
                    Case "WARBAND:  Native 1.134"
                        Return 13

                    ' 1257 AD and Brytenwalda are the only two labels in this property that return
                    ' 21 instead of 13.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 21

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 21

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 13

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 13

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 13

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 13

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 13

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 13

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 13

                    ' Not every label is a Warband mod: this case and the next cover WF&S and the
                    ' original M&B, and both return the same 13 as the Warband Native labels.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 13

                    Case "M&B:  Native 1.011  (default)"
                        Return 13

                    ' The empty Case Else lets control reach End Get without a Return. A Visual
                    ' Basic getter that ends this way yields the default Integer, 0. So any label
                    ' not listed above, or a modType of Nothing, reads as 0 and raises no error;
                    ' callers cannot tell that 0 apart from a real value.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same per-mod mapping as PlainForestStartPos: 21 for 1257 AD and Brytenwalda, 13 for the
        ''' other eleven listed labels, and 0 for anything else.
        ''' </summary>
        Public ReadOnly Property SnowForestStartPos As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 13

                    Case "WARBAND:  Native 1.134"
                        Return 13

                    ' As in the plains property, this label and Brytenwalda are the only ones that
                    ' return 21 here.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 21

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 21

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 13

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 13

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 13

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 13

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 13

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 13

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 13

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 13

                    Case "M&B:  Native 1.011  (default)"
                        Return 13

                    ' An unlisted label falls through to End Get here too, so the property returns
                    ' 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Third copy of the forest start mapping. For example, "WARBAND:  1257 AD 0.95pre10" gives
        ''' 21 and "M&amp;B:  Native 1.011  (default)" gives 13.
        ''' </summary>
        Public ReadOnly Property DesertForestStartPos As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 13

                    Case "WARBAND:  Native 1.134"
                        Return 13

                    ' 21 for this mod and for Brytenwalda, matching the other two forest start
                    ' properties.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 21

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 21

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 13

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 13

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 13

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 13

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 13

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 13

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 13

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 13

                    Case "M&B:  Native 1.011  (default)"
                        Return 13

                    ' An unmatched label ends here, and the getter returns the Integer default of
                    ' 0.
                    Case Else
                End Select
            End Get
        End Property


#End Region


    End Structure

#End Region 'BattlemapSize structure

#Region "Skills structure"
    Partial Structure _Skills

        ''' <summary>
        ''' One String per skill, 24 in all, in alphabetical order from Athletics to WoundTreatment.
        ''' As public fields of a structure they start as Nothing. Assigning the structure copies
        ''' them, so a change made through a copy does not reach the original.
        ''' </summary>
        Public Athletics As String
        Public Engineer As String
        Public FirstAid As String
        Public HorseArchery As String
        Public InventoryManagement As String
        Public Ironflesh As String
        Public Leadership As String
        Public Looting As String
        Public Pathfinding As String
        Public Persuasion As String
        Public PowerDraw As String
        Public PowerStrike As String
        Public PowerThrow As String
        Public PrisonerManagement As String
        Public Riding As String
        Public Shield As String
        Public Spotting As String
        Public Surgery As String
        Public Tactics As String
        Public Tracking As String
        Public Trade As String
        Public Trainer As String
        Public WeaponMaster As String
        Public WoundTreatment As String

        ''' <summary>
        ''' A second set of 24 Strings in the same order as the set above, each named after a skill
        ''' with BaseStat appended. Names, not positions, are the only thing that pairs a skill with
        ''' its base-stat field.
        ''' </summary>
        Public AthleticsBaseStat As String
        Public EngineerBaseStat As String
        Public FirstAidBaseStat As String
        Public HorseArcheryBaseStat As String
        Public InventoryManagementBaseStat As String
        Public IronfleshBaseStat As String
        Public LeadershipBaseStat As String
        Public LootingBaseStat As String
        Public PathfindingBaseStat As String
        Public PersuasionBaseStat As String
        Public PowerDrawBaseStat As String
        Public PowerStrikeBaseStat As String
        Public PowerThrowBaseStat As String
        Public PrisonerManagementBaseStat As String
        Public RidingBaseStat As String
        Public ShieldBaseStat As String
        Public SpottingBaseStat As String
        Public SurgeryBaseStat As String
        Public TacticsBaseStat As String
        Public TrackingBaseStat As String
        Public TradeBaseStat As String
        Public TrainerBaseStat As String
        Public WeaponMasterBaseStat As String
        Public WoundTreatmentBaseStat As String


#Region "Character Attributes Structure"

        ''' <summary>
        ''' The Field properties cover only six of the 24 skills, from Athletics through Ironflesh.
        ''' Each returns 4 for all thirteen listed labels and 0 for anything else, so among the
        ''' known mods the selection never changes their value; only an unknown label does.
        ''' </summary>
        Public ReadOnly Property AthleticsField As Integer

            Get
                ' Read at call time like the battle-map properties. Reading AthleticsField before
                ' a mod is chosen gives the result for whatever modType holds then, which is 0
                ' unless that value is one of the listed labels.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 4

                    Case "WARBAND:  Native 1.134"
                        Return 4

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 4

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 4

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 4

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 4

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 4

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 4

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 4

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 4

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 4

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 4

                    Case "M&B:  Native 1.011  (default)"
                        Return 4

                    ' With no Return in Case Else, an unlisted label makes this getter return 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same shape as AthleticsField: 4 for every listed label, 0 otherwise. Giving one mod a
        ''' different value needs only a change to its Case here.
        ''' </summary>
        Public ReadOnly Property EngineerField As Integer

            Get
                ' Exact string match on the current modType, under the same spacing rules as every
                ' other getter in this file.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 4

                    Case "WARBAND:  Native 1.134"
                        Return 4

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 4

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 4

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 4

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 4

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 4

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 4

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 4

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 4

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 4

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 4

                    Case "M&B:  Native 1.011  (default)"
                        Return 4

                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 4 for each listed mod label and falls through to 0 for any other value of
        ''' modType.
        ''' </summary>
        Public ReadOnly Property FirstAidField As Integer

            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 4

                    Case "WARBAND:  Native 1.134"
                        Return 4

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 4

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 4

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 4

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 4

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 4

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 4

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 4

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 4

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 4

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 4

                    Case "M&B:  Native 1.011  (default)"
                        Return 4

                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same per-mod table as the other skill Field properties: 4 for each of the thirteen
        ''' labels, 0 when modType is unrecognised.
        ''' </summary>
        Public ReadOnly Property HorseArcheryField As Integer

            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 4

                    Case "WARBAND:  Native 1.134"
                        Return 4

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 4

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 4

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 4

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 4

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 4

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 4

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 4

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 4

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 4

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 4

                    Case "M&B:  Native 1.011  (default)"
                        Return 4

                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 4 for every listed mod. An unlisted or misspelt label reaches the empty Case
        ''' Else and yields 0.
        ''' </summary>
        Public ReadOnly Property InventoryManagementField As Integer

            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 4

                    Case "WARBAND:  Native 1.134"
                        Return 4

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 4

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 4

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 4

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 4

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 4

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 4

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 4

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 4

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 4

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 4

                    Case "M&B:  Native 1.011  (default)"
                        Return 4

                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Last of the six skill Field properties, with the identical mapping: 4 for the thirteen
        ''' known labels, 0 otherwise.
        ''' </summary>
        Public ReadOnly Property IronfleshField As Integer

            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 4

                    Case "WARBAND:  Native 1.134"
                        Return 4

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 4

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 4

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 4

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 4

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 4

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 4

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 4

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 4

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 4

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 4

                    Case "M&B:  Native 1.011  (default)"
                        Return 4

                    ' As in every getter in this file, an unmatched label ends here and the
                    ' property returns 0.
                    Case Else
                End Select
            End Get
        End Property

#End Region 'Character Attributes Structure


    End Structure

#End Region 'Skills structure


#End Region 'Structures

End Class
End Namespace
