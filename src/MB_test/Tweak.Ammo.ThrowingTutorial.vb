' Supplies the integer values used by the ammunition part of Tweak, and each value depends on
' which game or mod label is selected in the main form. Each _Ammo property reads frmMain.modType
' on every call and walks an If/ElseIf chain of thirteen exact labels: eleven Warband entries, one
' under the expansion heading and one under the first-game heading. Within any one property every
' listed label yields the same number, so the result only shows whether the current label is
' known. An unlisted label falls out of the chain, and the getter then returns Integer's default
' of 0. Nothing is cached, so changing modType changes the next read; _TaxInefficiency only
' declares seven string fields for other code to fill.
Imports System.IO.Directory
Imports System.IO.Path
Imports Microsoft.Win32
Imports System.Math

Namespace MB_test
Partial Public Class Tweak
    Partial Public Structure _Ammo
        ''' <summary>
        ''' Returns 25 for every listed label. With modType set to "WARBAND:  Diplomacy 3.3.2", the
        ''' sixth test matches and 25 comes back, while any text outside the thirteen labels matches
        ''' no branch and the getter ends with 0.
        ''' </summary>
        Public ReadOnly Property SteelBoltsField() As Integer
            Get
                ' The comparisons use the full display text, so the double space after the colon
                ' and the trailing "(default)" must match character for character. A label trimmed
                ' or reworded elsewhere would fall through to 0.
                If frmMain.modType = "WARBAND:  Native 1.143  (default)" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  Native 1.134" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  1257 AD 0.95pre10" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  Brytenwalda 1.332" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  Custom Commander 1.326" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  Diplomacy 3.3.2" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.30" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.40" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.204" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.205" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then
                    Return 25
                    '########################  EXPANSION 2  ##########################

                ElseIf frmMain.modType = "WF&S:  Native 1.138 - 1.139  (default)" Then
                    ' The expansion and first-game labels carry their own prefixes, WF&S: and
                    ' M&B:, but they still return the same 25 as the Warband entries.
                    Return 25

                    '########################  FIRST GAME  ###########################

                ElseIf frmMain.modType = "M&B:  Native 1.011  (default)" Then
                    ' This is the last branch. No Return runs past this point, which is why an
                    ' unknown mod reads as 0 instead of raising an error.
                    Return 25

                End If
            End Get
        End Property

        ''' <summary>
        ''' Uses the same thirteen labels as SteelBoltsField, all mapped to 21. The value equals
        ''' ThrowingDaggersField and ThrowingKnivesField, so a caller cannot tell these three apart
        ''' by their result.
        ''' </summary>
        Public ReadOnly Property ThrowingAxesField() As Integer
            Get
                ' The tests are evaluated top to bottom and stop at the first equal label. Because
                ' every branch returns 21, the order of the tests changes only how many
                ' comparisons run, not the result.
                If frmMain.modType = "WARBAND:  Native 1.143  (default)" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Native 1.134" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  1257 AD 0.95pre10" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Brytenwalda 1.332" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Custom Commander 1.326" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Diplomacy 3.3.2" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.30" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.40" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.204" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.205" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then
                    Return 21

                    '########################  EXPANSION 2  ##########################

                ElseIf frmMain.modType = "WF&S:  Native 1.138 - 1.139  (default)" Then
                    Return 21

                    '########################  FIRST GAME  ###########################

                ElseIf frmMain.modType = "M&B:  Native 1.011  (default)" Then
                    Return 21

                End If
            End Get
        End Property

        ''' <summary>
        ''' Mirrors ThrowingAxesField exactly: it returns 21 for each of the thirteen labels and 0
        ''' for anything else.
        ''' </summary>
        Public ReadOnly Property ThrowingDaggersField() As Integer
            Get

                ' To give one mod a different value, only that mod's own branch needs editing. The
                ' other twelve branches keep returning 21.
                If frmMain.modType = "WARBAND:  Native 1.143  (default)" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Native 1.134" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  1257 AD 0.95pre10" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Brytenwalda 1.332" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Custom Commander 1.326" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Diplomacy 3.3.2" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.30" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.40" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.204" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.205" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then
                    Return 21

                    '########################  EXPANSION 2  ##########################

                ElseIf frmMain.modType = "WF&S:  Native 1.138 - 1.139  (default)" Then
                    Return 21

                    '########################  FIRST GAME  ###########################

                ElseIf frmMain.modType = "M&B:  Native 1.011  (default)" Then
                    Return 21

                End If
            End Get
        End Property

        ''' <summary>
        ''' Also returns 21 for every listed label, sharing its number with axes and daggers, while
        ''' spears use 23.
        ''' </summary>
        Public ReadOnly Property ThrowingKnivesField() As Integer
            Get
                ' A new mod label must be added here as well as in the six sibling properties.
                ' Otherwise it reads as 0 in whichever property lacks it, and the seven values no
                ' longer agree for that mod.
                If frmMain.modType = "WARBAND:  Native 1.143  (default)" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Native 1.134" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  1257 AD 0.95pre10" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Brytenwalda 1.332" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Custom Commander 1.326" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Diplomacy 3.3.2" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.30" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.40" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.204" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.205" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then
                    Return 21

                    '########################  EXPANSION 2  ##########################

                ElseIf frmMain.modType = "WF&S:  Native 1.138 - 1.139  (default)" Then
                    Return 21

                    '########################  FIRST GAME  ###########################

                ElseIf frmMain.modType = "M&B:  Native 1.011  (default)" Then
                    Return 21

                End If
            End Get
        End Property

        ''' <summary>
        ''' Returns 23 for each listed label. That is two more than the other throwing items and two
        ''' less than the 25 of steel bolts and tutorial arrows.
        ''' </summary>
        Public ReadOnly Property ThrowingSpearsField() As Integer
            Get
                ' For example, modType "M&B:  Native 1.011  (default)" fails the twelve tests
                ' above it, matches the final one and returns 23. Every other listed label stops
                ' earlier with the same 23.
                If frmMain.modType = "WARBAND:  Native 1.143  (default)" Then
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  Native 1.134" Then
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  1257 AD 0.95pre10" Then
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  Brytenwalda 1.332" Then
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  Custom Commander 1.326" Then
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  Diplomacy 3.3.2" Then
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.30" Then
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.40" Then
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.204" Then
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.205" Then
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then
                    Return 23

                    '########################  EXPANSION 2  ##########################

                ElseIf frmMain.modType = "WF&S:  Native 1.138 - 1.139  (default)" Then
                    Return 23

                    '########################  FIRST GAME  ###########################

                ElseIf frmMain.modType = "M&B:  Native 1.011  (default)" Then
                    Return 23

                End If
            End Get
        End Property

        ''' <summary>
        ''' Returns 25 for every listed label, the same figure as SteelBoltsField, so these two
        ''' properties are interchangeable in value for any known mod.
        ''' </summary>
        Public ReadOnly Property TutorialArrowsField() As Integer
            Get
                If frmMain.modType = "WARBAND:  Native 1.143  (default)" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  Native 1.134" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  1257 AD 0.95pre10" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  Brytenwalda 1.332" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  Custom Commander 1.326" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  Diplomacy 3.3.2" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.30" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.40" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.204" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.205" Then
                    Return 25
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then
                    Return 25

                    '########################  EXPANSION 2  ##########################

                ElseIf frmMain.modType = "WF&S:  Native 1.138 - 1.139  (default)" Then
                    Return 25

                    '########################  FIRST GAME  ###########################

                ElseIf frmMain.modType = "M&B:  Native 1.011  (default)" Then
                    Return 25

                End If
            End Get
        End Property

        ''' <summary>
        ''' Returns 27, the largest value in this structure, for every listed label. For example,
        ''' "WARBAND:  Floris Mod Pack 2.40" matches the eighth test and returns 27.
        ''' </summary>
        Public ReadOnly Property TutorialBoltsField() As Integer
            Get
                If frmMain.modType = "WARBAND:  Native 1.143  (default)" Then
                    Return 27
                ElseIf frmMain.modType = "WARBAND:  Native 1.134" Then
                    Return 27
                ElseIf frmMain.modType = "WARBAND:  1257 AD 0.95pre10" Then
                    Return 27
                ElseIf frmMain.modType = "WARBAND:  Brytenwalda 1.332" Then
                    Return 27
                ElseIf frmMain.modType = "WARBAND:  Custom Commander 1.326" Then
                    Return 27
                ElseIf frmMain.modType = "WARBAND:  Diplomacy 3.3.2" Then
                    Return 27
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.30" Then
                    Return 27
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.40" Then
                    Return 27
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.204" Then
                    Return 27
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.205" Then
                    Return 27
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then
                    Return 27

                    '########################  EXPANSION 2  ##########################

                ElseIf frmMain.modType = "WF&S:  Native 1.138 - 1.139  (default)" Then
                    Return 27

                    '########################  FIRST GAME  ###########################

                ElseIf frmMain.modType = "M&B:  Native 1.011  (default)" Then
                    ' As in the other getters, a label absent from this chain leaves the getter
                    ' without a Return, so it yields 0.
                    Return 27

                End If
            End Get
        End Property

    End Structure

    Partial Public Structure _TaxInefficiency
        ''' <summary>
        ''' The _TaxInefficiency fields hold their values as text, so any arithmetic on them needs a
        ''' conversion by the code that reads them. Until a field is assigned it is Nothing, because
        ''' structure fields start at their defaults.
        ''' </summary>
        Public CentersRequiredAverage As String
        Public CentersRequiredGood As String
        Public CentersRequiredPoor As String
        ''' <summary>
        ''' MaxInefficiency is the only field here without an Average, Good or Poor suffix; the
        ''' other six form two sets of three with matching suffixes.
        ''' </summary>
        Public MaxInefficiency As String
        ''' <summary>
        ''' Like the CentersRequired fields, the three Percent fields carry no format or range check
        ''' in this structure, so whatever text is stored is kept unchanged.
        ''' </summary>
        Public PercentInefficiencyAverage As String
        Public PercentInefficiencyGood As String
        Public PercentInefficiencyPoor As String
    End Structure

End Class
End Namespace
