' Supplies per-mod integer constants for a group of village prosperity settings, beside public
' string fields that share their names. Each read-only property reads the shared frmMain.modType
' label on every call and returns the number listed for that exact label, spacing included. Any
' label not listed returns 0. The properties never read the structure's own fields, so every
' instance returns the same value, and the value follows modType as soon as it changes. modType
' must therefore hold one of the listed labels before these properties are read, or callers get 0.
Namespace TweakMB
Partial Public Class Tweak

    Partial Structure _ProsperityVillage

        ''' <summary>
        ''' Declared without an initializer, so it stays Nothing until assigned. Because
        ''' _ProsperityVillage is a Structure, a copy of it carries its own copy of this field.
        ''' </summary>
        Public CompleteDeliverCattle As String
        ''' <summary>
        ''' Fifteen labels return 35, including WF&amp;S 1.138 - 1.139. WF&amp;S 1.143 returns 48
        ''' and M&amp;B 1.011 returns 45, so those two mods differ from the rest.
        ''' </summary>
        Public ReadOnly Property CompleteDeliverCattleField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 35
                    Case "WARBAND:  Native 1.134" : Return 35
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 35
                    Case "WARBAND:  Brytenwalda 1.332" : Return 35
                    Case "WARBAND:  Brytenwalda 1.335" : Return 35
                    Case "WARBAND:  Brytenwalda 1.36" : Return 35
                    Case "WARBAND:  Custom Commander 1.326" : Return 35
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 35
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 35
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 35
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 35
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 35
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 35
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 35
                    Case "WF&S:  Native 1.143  (default)" : Return 48
                    Case "WF&S:  Native 1.138 - 1.139" : Return 35
                    Case "M&B:  Native 1.011  (default)" : Return 45
                    ' A misspelled or unset label lands here, and the caller gets 0 rather than an
                    ' error.
                    Case Else : Return 0
                End Select
            End Get
        End Property

        Public CompleteDeliverGrain As String
        ''' <summary>
        ''' Every listed label returns the same 29, so only an unrecognised label changes the
        ''' result, to 0.
        ''' </summary>
        Public ReadOnly Property CompleteDeliverGrainField() As Integer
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
                    Case Else : Return 0
                End Select
            End Get
        End Property

        Public FarmerGain As String
        ''' <summary>
        ''' Three values are in use. For example, Brytenwalda 1.332 returns 227, while Brytenwalda
        ''' 1.335 and 1.36 return 241. WF&amp;S 1.143 and M&amp;B 1.011 also return 241, and the
        ''' Diplomacy and both Floris labels return 227.
        ''' </summary>
        Public ReadOnly Property FarmerGainField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 214
                    Case "WARBAND:  Native 1.134" : Return 214
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 214
                    Case "WARBAND:  Brytenwalda 1.332" : Return 227
                    Case "WARBAND:  Brytenwalda 1.335" : Return 241
                    Case "WARBAND:  Brytenwalda 1.36" : Return 241
                    Case "WARBAND:  Custom Commander 1.326" : Return 214
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 227
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 227
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 227
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 214
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 214
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 214
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 214
                    Case "WF&S:  Native 1.143  (default)" : Return 241
                    Case "WF&S:  Native 1.138 - 1.139" : Return 214
                    Case "M&B:  Native 1.011  (default)" : Return 241
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' None of these fields has a matching lookup property in this structure, and none gets a
        ''' value here.
        ''' </summary>
        Public FarmerGainChance As String
        Public GainFromGold As String
        Public GoldPerIncrease As String
        Public InfestedWithBandits As String
        Public Looted As String
        Public MinimumGold As String

    End Structure

End Class
End Namespace
