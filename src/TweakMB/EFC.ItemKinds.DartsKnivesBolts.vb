' Maps the mod name held in frmMain.modType to a fixed integer for several dart, throwing-knife
' and bolt entries. Each read-only property runs its own Select Case over the same seventeen mod
' strings. The structure stores nothing, so every read looks at the current modType afresh. For
' any listed string, a given property returns the same number: 25 for the two dart properties, 23
' for throwing knives and 29 for the four bolt properties. A string outside the list falls through
' to the Integer default of 0, and callers get that 0 with no error.
Namespace TweakMB
Partial Public Class EFC
    Partial Public Structure _Item_Kinds
        ''' <summary>
        ''' The getter works out its value on each access and does not cache it. If frmMain.modType
        ''' changes between two reads, the second read follows the new selection without rebuilding
        ''' this structure.
        ''' </summary>
        Public ReadOnly Property itm_darts As Integer
            Get
                ' Matching is a plain string equality test. Under Option Compare Binary, the
                ' Visual Basic default, the two spaces after the colon, the version text and
                ' letter case must all match exactly. "WARBAND: Native 1.134" with one space
                ' matches nothing here and yields 0.
                Select Case frmMain.modType
                    ' Each property keeps its own copy of this mod list. Supporting another mod
                    ' means adding its exact string to every property in this structure; a
                    ' property that is missed returns 0 for that mod.
                    Case "WARBAND:  Native 1.143  (default)" : Return 25
                    Case "WARBAND:  Native 1.134" : Return 25
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 25
                    Case "WARBAND:  Brytenwalda 1.332" : Return 25
                    Case "WARBAND:  Brytenwalda 1.335" : Return 25
                    Case "WARBAND:  Brytenwalda 1.36" : Return 25
                    Case "WARBAND:  Custom Commander 1.326" : Return 25
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 25
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 25
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 25
                    Case "WF&S:  Native 1.143  (default)" : Return 25
                    Case "WF&S:  Native 1.138 - 1.139" : Return 25
                    ' When modType matches no case, control leaves the Select and the getter ends
                    ' without a Return, so Visual Basic yields the Integer default of 0. For
                    ' example, an empty modType, or one that is Nothing, gives 0 rather than an
                    ' exception, because no case is the empty string.
                    Case "M&B:  Native 1.011  (default)" : Return 25
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns the same 25 as itm_darts for every listed mod, so under these mods a caller
        ''' cannot tell the two apart by value.
        ''' </summary>
        Public ReadOnly Property itm_war_darts As Integer
            Get
                ' Trace: with modType set to "WF&S:  Native 1.138 - 1.139", the sixteenth case
                ' matches and the getter returns 25. With "WF&S:  Native 1.143" without the
                ' trailing "  (default)", no case matches and it returns 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 25
                    Case "WARBAND:  Native 1.134" : Return 25
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 25
                    Case "WARBAND:  Brytenwalda 1.332" : Return 25
                    Case "WARBAND:  Brytenwalda 1.335" : Return 25
                    Case "WARBAND:  Brytenwalda 1.36" : Return 25
                    Case "WARBAND:  Custom Commander 1.326" : Return 25
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 25
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 25
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 25
                    Case "WF&S:  Native 1.143  (default)" : Return 25
                    Case "WF&S:  Native 1.138 - 1.139" : Return 25
                    Case "M&B:  Native 1.011  (default)" : Return 25
                End Select
            End Get
        End Property

        '/////throwing weapons/////
        Public ReadOnly Property itm_throwing_knives As Integer
            Get
                ' Example: modType "WARBAND:  Floris Mod Pack 2.40" hits its case and returns 23,
                ' which is two below the dart value of 25. An unlisted mod returns 0 here as in
                ' the other properties.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 23
                    Case "WARBAND:  Native 1.134" : Return 23
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 23
                    Case "WARBAND:  Brytenwalda 1.332" : Return 23
                    Case "WARBAND:  Brytenwalda 1.335" : Return 23
                    Case "WARBAND:  Brytenwalda 1.36" : Return 23
                    Case "WARBAND:  Custom Commander 1.326" : Return 23
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 23
                    Case "WF&S:  Native 1.143  (default)" : Return 23
                    Case "WF&S:  Native 1.138 - 1.139" : Return 23
                    Case "M&B:  Native 1.011  (default)" : Return 23
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The four bolt properties from here on return 29 for every listed mod. Under these mods
        ''' they are interchangeable as numbers, and any code comparing their results sees them as
        ''' equal.
        ''' </summary>
        Public ReadOnly Property itm_practice_bolts As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 29
                    Case "WARBAND:  Native 1.134" : Return 29
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 29
                    Case "WARBAND:  Brytenwalda 1.332" : Return 29
                    Case "WARBAND:  Brytenwalda 1.335" : Return 29
                    Case "WARBAND:  Brytenwalda 1.36" : Return 29
                    Case "WARBAND:  Custom Commander 1.326" : Return 29
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 29
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 29
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 29
                    Case "WF&S:  Native 1.143  (default)" : Return 29
                    Case "WF&S:  Native 1.138 - 1.139" : Return 29
                    Case "M&B:  Native 1.011  (default)" : Return 29
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 29 for each listed mod, the same number as itm_practice_bolts. No quantity of
        ''' nine appears anywhere in this getter, so the value does not depend on the amount in the
        ''' name.
        ''' </summary>
        Public ReadOnly Property itm_practice_bolts_9_amount As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 29
                    Case "WARBAND:  Native 1.134" : Return 29
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 29
                    Case "WARBAND:  Brytenwalda 1.332" : Return 29
                    Case "WARBAND:  Brytenwalda 1.335" : Return 29
                    Case "WARBAND:  Brytenwalda 1.36" : Return 29
                    Case "WARBAND:  Custom Commander 1.326" : Return 29
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 29
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 29
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 29
                    Case "WF&S:  Native 1.143  (default)" : Return 29
                    Case "WF&S:  Native 1.138 - 1.139" : Return 29
                    Case "M&B:  Native 1.011  (default)" : Return 29
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Uses the same mapping as the other bolt properties. Nothing ties the four together, so a
        ''' change to one has to be copied by hand if they are to stay equal.
        ''' </summary>
        Public ReadOnly Property itm_tutorial_bolts As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 29
                    Case "WARBAND:  Native 1.134" : Return 29
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 29
                    Case "WARBAND:  Brytenwalda 1.332" : Return 29
                    Case "WARBAND:  Brytenwalda 1.335" : Return 29
                    Case "WARBAND:  Brytenwalda 1.36" : Return 29
                    Case "WARBAND:  Custom Commander 1.326" : Return 29
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 29
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 29
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 29
                    Case "WF&S:  Native 1.143  (default)" : Return 29
                    Case "WF&S:  Native 1.138 - 1.139" : Return 29
                    Case "M&B:  Native 1.011  (default)" : Return 29
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Follows the same pattern. Reading it with a mod string from the list gives 29; reading
        ''' it before modType has been set to one of these strings gives 0.
        ''' </summary>
        Public ReadOnly Property itm_bolts As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 29
                    Case "WARBAND:  Native 1.134" : Return 29
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 29
                    Case "WARBAND:  Brytenwalda 1.332" : Return 29
                    Case "WARBAND:  Brytenwalda 1.335" : Return 29
                    Case "WARBAND:  Brytenwalda 1.36" : Return 29
                    Case "WARBAND:  Custom Commander 1.326" : Return 29
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 29
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 29
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 29
                    Case "WF&S:  Native 1.143  (default)" : Return 29
                    Case "WF&S:  Native 1.138 - 1.139" : Return 29
                    ' Case order does not affect the result, because the seventeen strings are
                    ' distinct and only one can match. A duplicated string would never be reached,
                    ' since Select Case takes the first matching case.
                    Case "M&B:  Native 1.011  (default)" : Return 29
                End Select
            End Get
        End Property
    End Structure
End Class
End Namespace
