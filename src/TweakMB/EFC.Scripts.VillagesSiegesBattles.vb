' Maps the mod name held in frmMain.modType to one integer per named script, with a read-only
' property per script inside the _Scripts structure. Each of the seven getters is a Select Case
' over the same seventeen mod strings, so every read looks the value up fresh and follows any
' change to modType at once. A string that matches no Case falls out of the Select and the getter
' returns Integer's default of 0, while some listed mods return -1 instead, so callers can tell
' the two apart. Supporting another mod means adding a Case line to all seven properties.
Imports System.Runtime.Serialization.Formatters.Binary
Namespace TweakMB
Partial Public Class EFC
Partial Structure _Scripts
    ''' <summary>
    ''' Matching is on the whole string, so the two spaces after the colon and before "(default)"
    ''' must be kept as written; for example "WARBAND: Native 1.143 (default)" with single spaces
    ''' matches no Case and yields 0.
    ''' </summary>
    Public ReadOnly Property process_village_raids() As Integer
        Get
            Select Case frmMain.modType
                ' The order of Cases does not change any result, because all seventeen strings are
                ' distinct and only one can match.
                Case "WARBAND:  Native 1.143  (default)" : Return 558
                Case "WARBAND:  Native 1.134" : Return 490
                Case "WARBAND:  1257 AD 0.95pre10" : Return 490
                Case "WARBAND:  Brytenwalda 1.332" : Return 490
                ' Versions of one mod do not share a value. Brytenwalda 1.332 gives 490 while
                ' 1.335 and 1.36 give 558, so each version string needs its own Case.
                Case "WARBAND:  Brytenwalda 1.335" : Return 558
                Case "WARBAND:  Brytenwalda 1.36" : Return 558
                Case "WARBAND:  Custom Commander 1.326" : Return 490
                Case "WARBAND:  Diplomacy 3.3.2" : Return 490
                Case "WARBAND:  Floris Mod Pack 2.30" : Return 490
                Case "WARBAND:  Floris Mod Pack 2.40" : Return 490
                Case "WARBAND:  Prophesy of Pendor 3.204" : Return 564
                Case "WARBAND:  Prophesy of Pendor 3.205" : Return 564
                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 558
                Case "WARBAND:  Prophesy of Pendor 3.41" : Return 558
                Case "WF&S:  Native 1.143  (default)" : Return 412
                Case "WF&S:  Native 1.138 - 1.139" : Return 490
                Case "M&B:  Native 1.011  (default)" : Return 358
            End Select
        End Get
    End Property
    ''' <summary>
    ''' Returns -1 for all four Prophesy of Pendor entries and for the M&amp;B entry. Code comparing
    ''' against this property must treat -1 separately from the 0 that an unknown mod gets.
    ''' </summary>
    Public ReadOnly Property decide_run_away_or_not() As Integer
        Get
            Select Case frmMain.modType
                Case "WARBAND:  Native 1.143  (default)" : Return 180
                Case "WARBAND:  Native 1.134" : Return 180
                Case "WARBAND:  1257 AD 0.95pre10" : Return 186
                Case "WARBAND:  Brytenwalda 1.332" : Return 186
                Case "WARBAND:  Brytenwalda 1.335" : Return 252
                Case "WARBAND:  Brytenwalda 1.36" : Return 252
                Case "WARBAND:  Custom Commander 1.326" : Return 246
                Case "WARBAND:  Diplomacy 3.3.2" : Return 180
                Case "WARBAND:  Floris Mod Pack 2.30" : Return 246
                Case "WARBAND:  Floris Mod Pack 2.40" : Return 186
                Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1
                Case "WF&S:  Native 1.143  (default)" : Return 198
                Case "WF&S:  Native 1.138 - 1.139" : Return 180
                Case "M&B:  Native 1.011  (default)" : Return -1
            End Select
        End Get
    End Property
    ''' <summary>
    ''' Native 1.143, Native 1.134 and 1257 AD share 129, but the Brytenwalda entries split: 1.332
    ''' gives 248 while 1.335 and 1.36 give 382. This shows that sharing a value in one property
    ''' says nothing about sharing it in another.
    ''' </summary>
    Public ReadOnly Property party_get_ideal_size() As Integer
        Get
            Select Case frmMain.modType
                Case "WARBAND:  Native 1.143  (default)" : Return 129
                Case "WARBAND:  Native 1.134" : Return 129
                Case "WARBAND:  1257 AD 0.95pre10" : Return 129
                Case "WARBAND:  Brytenwalda 1.332" : Return 248
                Case "WARBAND:  Brytenwalda 1.335" : Return 382
                Case "WARBAND:  Brytenwalda 1.36" : Return 382
                Case "WARBAND:  Custom Commander 1.326" : Return 145
                Case "WARBAND:  Diplomacy 3.3.2" : Return 248
                Case "WARBAND:  Floris Mod Pack 2.30" : Return 264
                Case "WARBAND:  Floris Mod Pack 2.40" : Return 299
                Case "WARBAND:  Prophesy of Pendor 3.204" : Return 133
                Case "WARBAND:  Prophesy of Pendor 3.205" : Return 133
                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 133
                Case "WARBAND:  Prophesy of Pendor 3.41" : Return 133
                Case "WF&S:  Native 1.143  (default)" : Return 154
                Case "WF&S:  Native 1.138 - 1.139" : Return 149
                Case "M&B:  Native 1.011  (default)" : Return 100
            End Select
        End Get
    End Property
    ''' <summary>
    ''' The value is 175 for the ten WARBAND entries outside Prophesy of Pendor and for WF&amp;S
    ''' 1.138 - 1.139. The four Pendor entries give 215, and only WF&amp;S 1.143 (116) and M&amp;B
    ''' (69) differ from these.
    ''' </summary>
    Public ReadOnly Property village_set_state() As Integer
        Get
            Select Case frmMain.modType
                Case "WARBAND:  Native 1.143  (default)" : Return 175
                Case "WARBAND:  Native 1.134" : Return 175
                Case "WARBAND:  1257 AD 0.95pre10" : Return 175
                Case "WARBAND:  Brytenwalda 1.332" : Return 175
                Case "WARBAND:  Brytenwalda 1.335" : Return 175
                Case "WARBAND:  Brytenwalda 1.36" : Return 175
                Case "WARBAND:  Custom Commander 1.326" : Return 175
                Case "WARBAND:  Diplomacy 3.3.2" : Return 175
                Case "WARBAND:  Floris Mod Pack 2.30" : Return 175
                Case "WARBAND:  Floris Mod Pack 2.40" : Return 175
                Case "WARBAND:  Prophesy of Pendor 3.204" : Return 215
                Case "WARBAND:  Prophesy of Pendor 3.205" : Return 215
                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 215
                Case "WARBAND:  Prophesy of Pendor 3.41" : Return 215
                Case "WF&S:  Native 1.143  (default)" : Return 116
                Case "WF&S:  Native 1.138 - 1.139" : Return 175
                Case "M&B:  Native 1.011  (default)" : Return 69
            End Select
        End Get
    End Property
    ''' <summary>
    ''' Native 1.143 returns 137, unlike the 158 shared by Native 1.134 and most other entries. A
    ''' value taken from an older version of a mod therefore cannot be assumed for its newer one.
    ''' </summary>
    Public ReadOnly Property refresh_village_merchant_inventory() As Integer
        Get
            Select Case frmMain.modType
                Case "WARBAND:  Native 1.143  (default)" : Return 137
                Case "WARBAND:  Native 1.134" : Return 158
                Case "WARBAND:  1257 AD 0.95pre10" : Return 158
                Case "WARBAND:  Brytenwalda 1.332" : Return 158
                ' Both later Brytenwalda versions return -1 here, while Brytenwalda 1.332 still
                ' returns 158.
                Case "WARBAND:  Brytenwalda 1.335" : Return -1
                Case "WARBAND:  Brytenwalda 1.36" : Return -1
                Case "WARBAND:  Custom Commander 1.326" : Return 158
                Case "WARBAND:  Diplomacy 3.3.2" : Return 158
                Case "WARBAND:  Floris Mod Pack 2.30" : Return 158
                Case "WARBAND:  Floris Mod Pack 2.40" : Return 158
                Case "WARBAND:  Prophesy of Pendor 3.204" : Return 158
                Case "WARBAND:  Prophesy of Pendor 3.205" : Return 158
                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 158
                Case "WARBAND:  Prophesy of Pendor 3.41" : Return 158
                Case "WF&S:  Native 1.143  (default)" : Return 158
                Case "WF&S:  Native 1.138 - 1.139" : Return 158
                Case "M&B:  Native 1.011  (default)" : Return 122
            End Select
        End Get
    End Property
    ''' <summary>
    ''' Most entries fall into two groups, 261 and 266. For example, Native 1.143 gives 261 and
    ''' Diplomacy gives 266, while M&amp;B returns 238.
    ''' </summary>
    Public ReadOnly Property process_sieges() As Integer
        Get
            Select Case frmMain.modType
                Case "WARBAND:  Native 1.143  (default)" : Return 261
                Case "WARBAND:  Native 1.134" : Return 261
                Case "WARBAND:  1257 AD 0.95pre10" : Return 266
                Case "WARBAND:  Brytenwalda 1.332" : Return 266
                Case "WARBAND:  Brytenwalda 1.335" : Return 266
                Case "WARBAND:  Brytenwalda 1.36" : Return 266
                Case "WARBAND:  Custom Commander 1.326" : Return 261
                Case "WARBAND:  Diplomacy 3.3.2" : Return 266
                Case "WARBAND:  Floris Mod Pack 2.30" : Return 266
                Case "WARBAND:  Floris Mod Pack 2.40" : Return 266
                Case "WARBAND:  Prophesy of Pendor 3.204" : Return 261
                Case "WARBAND:  Prophesy of Pendor 3.205" : Return 261
                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 261
                Case "WARBAND:  Prophesy of Pendor 3.41" : Return 261
                ' WF&S 1.143 is the only entry that returns -1 in this property; WF&S 1.138 -
                ' 1.139 returns 261.
                Case "WF&S:  Native 1.143  (default)" : Return -1
                Case "WF&S:  Native 1.138 - 1.139" : Return 261
                Case "M&B:  Native 1.011  (default)" : Return 238
            End Select
        End Get
    End Property
    ''' <summary>
    ''' Values here are larger and vary more than in the other properties, from 749 for M&amp;B up
    ''' to 1929 for Brytenwalda 1.335 and 1.36. Diplomacy and all four Prophesy of Pendor entries
    ''' return -1.
    ''' </summary>
    Public ReadOnly Property game_event_simulate_battle() As Integer
        Get
            Select Case frmMain.modType
                Case "WARBAND:  Native 1.143  (default)" : Return 1471
                Case "WARBAND:  Native 1.134" : Return 1479
                Case "WARBAND:  1257 AD 0.95pre10" : Return 1621
                Case "WARBAND:  Brytenwalda 1.332" : Return 1868
                Case "WARBAND:  Brytenwalda 1.335" : Return 1929
                Case "WARBAND:  Brytenwalda 1.36" : Return 1929
                Case "WARBAND:  Custom Commander 1.326" : Return 1541
                ' Diplomacy returns -1 only in this property; in the other six it has a positive
                ' value.
                Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                Case "WARBAND:  Floris Mod Pack 2.30" : Return 1915
                Case "WARBAND:  Floris Mod Pack 2.40" : Return 1915
                Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1
                Case "WF&S:  Native 1.143  (default)" : Return 1131
                Case "WF&S:  Native 1.138 - 1.139" : Return 1479
                ' M&B gives the smallest positive value in every property where it has one, and -1
                ' in decide_run_away_or_not.
                Case "M&B:  Native 1.011  (default)" : Return 749
            End Select
        End Get
    End Property
End Structure
End Class
End Namespace
