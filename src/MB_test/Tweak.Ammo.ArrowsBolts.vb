' Stores a text value for each ammunition type, and looks up a fixed integer for several of those
' types based on the mod currently chosen on the main form. Each lookup property reads
' frmMain.modType every time it is called and compares it against a list of mod labels with Select
' Case. It returns the number written under the matching label. Nothing is cached, so a later
' change of selection on the form changes the next result at once. That form value is the only
' state these properties share, so it must be set before any of them is read. A label that matches
' no Case leaves the Get without a Return, and the property then yields the Integer default of 0.
Imports System.Math

Namespace MB_test
Partial Public Class Tweak

#Region "Structures"

    Partial Public Structure _Ammo

        ''' <summary>
        ''' None of these String members has an initializer, so each one is Nothing in a new _Ammo
        ''' until a caller assigns it. The number properties below never read them, so the strings
        ''' and the numbers can be set and changed independently.
        ''' </summary>
        Public ArenaArrows As String
        ''' <summary>
        ''' ArenaArrowsField and ArenaArrows2Field both return 25 for every listed mod, so the two
        ''' members cannot be told apart by their lookup number.
        ''' </summary>
        Public ArenaArrows2 As String
        Public Arrows As String
        Public BarbedArrows As String
        Public BodkinArrows As String
        Public Bolts As String
        Public Darts As String
        Public HeavyThrowingAxes As String
        Public Jarids As String
        Public Javelins As String
        Public KhergitArrows As String
        Public LightThrowingAxes As String
        ''' <summary>
        ''' PracticeArrows and PracticeArrows2 sit side by side like the arena pair. The members
        ''' with a trailing 2 follow the same naming pattern throughout.
        ''' </summary>
        Public PracticeArrows As String
        Public PracticeArrows2 As String
        Public PracticeBolts As String
        Public PracticeBolts2 As String
        Public PracticeDaggers As String
        Public PracticeDaggers2 As String
        Public PracticeJavelins As String
        Public SteelBolts As String
        Public ThrowingAxes As String
        Public ThrowingDaggers As String
        Public ThrowingKnives As String
        Public ThrowingSpears As String
        Public TutorialArrows As String
        Public TutorialBolts As String
        Public TutorialDaggers As String
        Public WarDarts As String
        ''' <summary>
        ''' Cartridges is declared last, after the alphabetical run of the other members, as a plain
        ''' String like the rest.
        ''' </summary>
        Public Cartridges As String

        ''' <summary>
        ''' Returns 25 for each of the thirteen labels listed: eleven WARBAND, one WF&amp;S and one
        ''' M&amp;B. To support another mod, its exact label has to be added as a Case here and in
        ''' every sibling property; any property that lacks the label returns 0 for it.
        ''' </summary>
        Public ReadOnly Property ArenaArrowsField As Integer
            Get
                ' The match is an exact string comparison, and under the default binary Option
                ' Compare it is also case-sensitive. Every label has two spaces after the colon,
                ' and the default labels have two spaces before "(default)". A label built with
                ' single spaces would match no Case and fall through to 0.
                Select Case frmMain.modType

#Region "--- WARBAND ---"

                    ' Example: with modType set to "WARBAND:  Native 1.143  (default)" this first
                    ' Case matches, 25 is returned immediately, and the later labels are never
                    ' compared.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 25
                    Case "WARBAND:  Native 1.134"
                        Return 25
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 25
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 25
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 25
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 25
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 25
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 25


#End Region

#Region "--- WF&S ---"

                    ' WF&S has a single label here, which covers the two native versions named
                    ' inside that one string.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 25


#End Region

#Region "--- M&B ---"

                    ' This is the last Case. No Case Else follows, so any modType outside the
                    ' thirteen labels reaches End Get and the property returns 0.
                    Case "M&B:  Native 1.011  (default)"
                        Return 25


#End Region

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Uses the same thirteen labels and the same value, 25, as ArenaArrowsField. The two
        ''' Select blocks are separate, so editing one does not change the other.
        ''' </summary>
        Public ReadOnly Property ArenaArrows2Field As Integer
            Get
                Select Case frmMain.modType

#Region "--- WARBAND ---"

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 25
                    Case "WARBAND:  Native 1.134"
                        Return 25
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 25
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 25
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 25
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 25
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 25
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 25


#End Region

#Region "--- WF&S ---"

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 25


#End Region

#Region "--- M&B ---"

                    Case "M&B:  Native 1.011  (default)"
                        Return 25


#End Region

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 25 for every listed mod, matching the other arrow lookups in this structure.
        ''' </summary>
        Public ReadOnly Property ArrowsField As Integer
            Get
                Select Case frmMain.modType

#Region "--- WARBAND ---"

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 25
                    Case "WARBAND:  Native 1.134"
                        Return 25
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 25
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 25
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 25
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 25
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 25
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 25


#End Region

#Region "--- WF&S ---"

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 25


#End Region

#Region "--- M&B ---"

                    Case "M&B:  Native 1.011  (default)"
                        Return 25


#End Region

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 25 for each of the thirteen labels, the same as the other arrow properties.
        ''' </summary>
        Public ReadOnly Property BarbedArrowsField As Integer
            Get
                Select Case frmMain.modType

#Region "--- WARBAND ---"

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 25
                    Case "WARBAND:  Native 1.134"
                        Return 25
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 25
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 25
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 25
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 25
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 25
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 25


#End Region

#Region "--- WF&S ---"

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 25


#End Region

#Region "--- M&B ---"

                    Case "M&B:  Native 1.011  (default)"
                        Return 25


#End Region

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 25 for every listed mod, with the same label order as the arrow lookups above.
        ''' </summary>
        Public ReadOnly Property BodkinArrowsField As Integer
            Get
                Select Case frmMain.modType

#Region "--- WARBAND ---"

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 25
                    Case "WARBAND:  Native 1.134"
                        Return 25
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 25
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 25
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 25
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 25
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 25
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 25


#End Region

#Region "--- WF&S ---"

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 25


#End Region

#Region "--- M&B ---"

                    Case "M&B:  Native 1.011  (default)"
                        Return 25


#End Region

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 27 for each of the thirteen labels. This is the highest number among the
        ''' properties here, two above the arrow lookups.
        ''' </summary>
        Public ReadOnly Property BoltsField As Integer
            Get
                Select Case frmMain.modType

#Region "--- WARBAND ---"

                    Case "WARBAND:  Native 1.143  (default)"
                        ' Example: for the first WARBAND label this gives 27, while ArrowsField
                        ' gives 25 for the same label.
                        Return 27
                    Case "WARBAND:  Native 1.134"
                        Return 27
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 27
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 27
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 27
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 27
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 27
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 27


#End Region

#Region "--- WF&S ---"

                    ' The WF&S label also yields 27, so this lookup does not vary by game family.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 27


#End Region

#Region "--- M&B ---"

                    Case "M&B:  Native 1.011  (default)"
                        Return 27


#End Region

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 23 for every listed mod, the same value JaridsField returns. A caller cannot
        ''' tell darts and jarids apart by this number alone.
        ''' </summary>
        Public ReadOnly Property DartsField As Integer
            Get
                Select Case frmMain.modType

#Region "--- WARBAND ---"

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 23
                    Case "WARBAND:  Native 1.134"
                        Return 23
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 23
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 23
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 23
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 23
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 23
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 23


#End Region

#Region "--- WF&S ---"

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 23


#End Region

#Region "--- M&B ---"

                    ' For the M&B label this still returns 23. Without a Case Else, an unlisted
                    ' label gives 0, not 23.
                    Case "M&B:  Native 1.011  (default)"
                        Return 23


#End Region

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 21 for each of the thirteen labels, the lowest value among these properties.
        ''' </summary>
        Public ReadOnly Property HeavyThrowingAxesField As Integer
            Get
                Select Case frmMain.modType

#Region "--- WARBAND ---"

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 21
                    Case "WARBAND:  Native 1.134"
                        Return 21
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 21
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 21
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 21
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 21
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 21


#End Region

#Region "--- WF&S ---"

                    ' The WF&S label gives 21 here as well. Every Case in this property returns
                    ' the same number.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 21


#End Region

#Region "--- M&B ---"

                    Case "M&B:  Native 1.011  (default)"
                        Return 21


#End Region

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 23 for every listed mod, identical to DartsField label for label.
        ''' </summary>
        Public ReadOnly Property JaridsField As Integer
            Get
                Select Case frmMain.modType

#Region "--- WARBAND ---"

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 23
                    Case "WARBAND:  Native 1.134"
                        Return 23
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 23
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 23
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 23
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 23
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 23
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        ' This is the last WARBAND label. The values do not differ between WARBAND
                        ' mods in any of these properties.
                        Return 23


#End Region

#Region "--- WF&S ---"

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 23


#End Region

#Region "--- M&B ---"

                    ' This is the final Case in the structure. As in every property here, a
                    ' modType that matches none of the thirteen labels falls out of the Select
                    ' block and the property returns 0.
                    Case "M&B:  Native 1.011  (default)"
                        Return 23


#End Region

                End Select
            End Get
        End Property

    End Structure

#End Region

End Class
End Namespace
