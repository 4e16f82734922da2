' Maps the mod currently selected in frmMain.modType to a small integer for each of six skill
' settings grouped in the _Skills structure. Each read-only property runs its own Select Case on
' that string every time it is read, so the result follows whichever mod is selected at the moment
' of the call, and nothing is cached. All six properties recognize the same seventeen mod strings.
' WeaponMasterField and WoundTreatmentField return 4 for each of them, the other four properties
' return 3, and any other string falls through to 0. The structure keeps no state of its own and
' only reads the form's shared value.
Namespace TweakMB
Partial Public Class Tweak
    'Class defs for various modules

    Partial Public Structure _Skills
        ''' <summary>
        ''' Returns 4 for every recognized mod and 0 for anything else. For example, when modType is
        ''' "WARBAND:  Diplomacy 3.3.2", the Select Case stops at that Case and returns 4.
        ''' </summary>
        Public ReadOnly Property WeaponMasterField() As Integer
            Get
                ' Matching is an exact string comparison, so the double spaces after the colon and
                ' before "(default)" are part of each key. A string that differs by one space or
                ' one letter reaches Case Else instead of its intended entry.
                Select Case frmMain.modType
                    ' Select Case takes the first Case that matches. No string appears twice
                    ' within a property, so the order of these lines does not change any result.
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Brytenwalda 1.335" : Return 4
                    Case "WARBAND:  Brytenwalda 1.36" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 4
                    Case "WF&S:  Native 1.143  (default)" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139" : Return 4
                    Case "M&B:  Native 1.011  (default)" : Return 4
                    ' Reached for any unlisted mod, including an empty or unset modType. No listed
                    ' mod returns 0, so a caller seeing 0 can treat it as an unrecognized mod.
                    ' Supporting a new mod means adding its exact string here and in each of the
                    ' other five properties.
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Uses the same seventeen keys and the same value as WeaponMasterField: 4 for each listed
        ''' mod, 0 otherwise. The two lists have to be edited together to stay in step.
        ''' </summary>
        Public ReadOnly Property WoundTreatmentField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Brytenwalda 1.335" : Return 4
                    Case "WARBAND:  Brytenwalda 1.36" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 4
                    Case "WF&S:  Native 1.143  (default)" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139" : Return 4
                    Case "M&B:  Native 1.011  (default)" : Return 4
                    ' As above, 0 here marks a mod string that none of the Cases matched.
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This property and the three after it return 3 rather than 4 for the same seventeen
        ''' strings. For example, "M&amp;B:  Native 1.011  (default)" yields 3 here but 4 from the
        ''' two properties above.
        ''' </summary>
        Public ReadOnly Property AthleticsBaseStatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3
                    Case "WARBAND:  Native 1.134" : Return 3
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 3
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3
                    Case "WARBAND:  Brytenwalda 1.335" : Return 3
                    Case "WARBAND:  Brytenwalda 1.36" : Return 3
                    Case "WARBAND:  Custom Commander 1.326" : Return 3
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3
                    Case "WF&S:  Native 1.143  (default)" : Return 3
                    Case "WF&S:  Native 1.138 - 1.139" : Return 3
                    Case "M&B:  Native 1.011  (default)" : Return 3
                    ' An unrecognized mod yields 0 here, just as in the properties above, so every
                    ' property agrees on which mods are known.
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Same table as AthleticsBaseStatField: 3 for each listed mod, 0 otherwise. A mod added to
        ''' one property but not this one would get 3 there and 0 here.
        ''' </summary>
        Public ReadOnly Property EngineerBaseStatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3
                    Case "WARBAND:  Native 1.134" : Return 3
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 3
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3
                    Case "WARBAND:  Brytenwalda 1.335" : Return 3
                    Case "WARBAND:  Brytenwalda 1.36" : Return 3
                    Case "WARBAND:  Custom Commander 1.326" : Return 3
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3
                    Case "WF&S:  Native 1.143  (default)" : Return 3
                    Case "WF&S:  Native 1.138 - 1.139" : Return 3
                    Case "M&B:  Native 1.011  (default)" : Return 3
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Uses the same list and value 3. The result depends only on the current modType string,
        ''' so reading it before a mod is chosen gives 0.
        ''' </summary>
        Public ReadOnly Property FirstAidBaseStatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3
                    Case "WARBAND:  Native 1.134" : Return 3
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 3
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3
                    Case "WARBAND:  Brytenwalda 1.335" : Return 3
                    Case "WARBAND:  Brytenwalda 1.36" : Return 3
                    Case "WARBAND:  Custom Commander 1.326" : Return 3
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3
                    Case "WF&S:  Native 1.143  (default)" : Return 3
                    Case "WF&S:  Native 1.138 - 1.139" : Return 3
                    Case "M&B:  Native 1.011  (default)" : Return 3
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 3 for each of the seventeen known strings and 0 for any other. For "WF&amp;S:
        ''' Native 1.138 - 1.139", the match stops at that Case and gives 3.
        ''' </summary>
        Public ReadOnly Property HorseArcheryBaseStatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3
                    Case "WARBAND:  Native 1.134" : Return 3
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 3
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3
                    Case "WARBAND:  Brytenwalda 1.335" : Return 3
                    Case "WARBAND:  Brytenwalda 1.36" : Return 3
                    Case "WARBAND:  Custom Commander 1.326" : Return 3
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3
                    Case "WF&S:  Native 1.143  (default)" : Return 3
                    Case "WF&S:  Native 1.138 - 1.139" : Return 3
                    Case "M&B:  Native 1.011  (default)" : Return 3
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Last of the four properties that return 3. Like the others, it reads frmMain.modType
        ''' afresh on each Get, so a caller that stores the value must read it again after the mod
        ''' selection changes.
        ''' </summary>
        Public ReadOnly Property InventoryManagementBaseStatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3
                    Case "WARBAND:  Native 1.134" : Return 3
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 3
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3
                    Case "WARBAND:  Brytenwalda 1.335" : Return 3
                    Case "WARBAND:  Brytenwalda 1.36" : Return 3
                    Case "WARBAND:  Custom Commander 1.326" : Return 3
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3
                    Case "WF&S:  Native 1.143  (default)" : Return 3
                    Case "WF&S:  Native 1.138 - 1.139" : Return 3
                    Case "M&B:  Native 1.011  (default)" : Return 3
                    ' Falls back to 0 for any string not listed above, matching every other
                    ' property in this structure.
                    Case Else : Return 0
                End Select
            End Get
        End Property
    End Structure

End Class
End Namespace
