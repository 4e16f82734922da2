' Maps the selected game and mod, read from frmMain.modType, to one integer per lord quest for the
' _QuestsLord part of Tweak. Each read-only property runs a Select Case on that string every time
' it is read, so nothing is cached and the result follows whatever mod type is selected at that
' moment. Every property lists the same seventeen mod-type strings. A string outside that set
' matches no case, so the getter ends without a Return and yields 0, the Integer default. Callers
' therefore get meaningful values only after frmMain.modType holds one of the exact listed
' strings.
Namespace TweakMB
Partial Public Class Tweak
    Partial Public Structure _QuestsLord
#Region "Variables"

        ''' <summary>
        ''' Unlike the other six properties, this returns -1 for every listed mod type. Its only
        ''' other possible result is the 0 produced when modType matches no case, so it separates
        ''' listed from unlisted mods but never one listed mod from another.
        ''' </summary>
        Public ReadOnly Property DeliverMessageEnemyLordField As Integer
            Get
               ' Each Case string must equal modType exactly, including the double space after the
               ' colon and before "(default)". A string that differs only in spacing falls through
               ' and returns 0.
               Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return -1
                    Case "WARBAND:  Native 1.134" : Return -1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1
                    Case "WF&S:  Native 1.143  (default)" : Return -1
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Native 1.134, Custom Commander, Diplomacy, both Floris versions and WF&amp;S 1.138 -
        ''' 1.139 reuse the Native 1.143 value here and in every other property. Only 1257 AD,
        ''' Brytenwalda, Prophesy of Pendor, WF&amp;S 1.143 and M&amp;B carry their own numbers.
        ''' </summary>
        Public ReadOnly Property EscortLadyField As Integer
            Get
               Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 1978
                    Case "WARBAND:  Native 1.134" : Return 1978
                    ' The gap from Native 1.143 is not uniform across properties. Here 1257 AD is
                    ' 38 below (1978 - 1940), while in the other five numbered properties it is 43
                    ' below. A new entry therefore cannot be derived by shifting another
                    ' property's value by a fixed amount.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1940
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2028
                    ' Brytenwalda 1.335 and 1.36 share a value in every property. Here they sit 95
                    ' above Native (2073 - 1978), as in HuntDownFugitiveField (2442 - 2347).
                    ' FollowSpyField, IncriminateCommanderField, KillMerchantField and
                    ' LendCompanionField put them 125 above instead.
                    Case "WARBAND:  Brytenwalda 1.335" : Return 2073
                    Case "WARBAND:  Brytenwalda 1.36" : Return 2073
                    Case "WARBAND:  Custom Commander 1.326" : Return 1978
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1978
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 1978
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 1978
                    ' All four Prophesy of Pendor entries share one value in every property. Their
                    ' offset from Native is 12 here and 16 in each of the other five numbered
                    ' properties.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1990
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1990
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1990
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 1990
                    ' WF&S 1.143 is the only WF&S entry that differs from Native 1.143, and its
                    ' gap changes per property. For example, it is 49 below here (1978 - 1929) but
                    ' 66 below in FollowSpyField (2668 - 2602).
                    Case "WF&S:  Native 1.143  (default)" : Return 1929
                    Case "WF&S:  Native 1.138 - 1.139" : Return 1978
                    ' The single M&B entry holds the lowest value of this property, and the same
                    ' holds in each of the other five numbered properties.
                    Case "M&B:  Native 1.011  (default)" : Return 1504
                End Select
            End Get
        End Property
        ''' <summary>
        ''' For every listed mod the six numbered properties keep one order: EscortLadyField &lt;
        ''' HuntDownFugitiveField &lt; KillMerchantField &lt; FollowSpyField &lt; LendCompanionField
        ''' &lt; IncriminateCommanderField. For Native 1.143 this gives 1978 &lt; 2347 &lt; 2415
        ''' &lt; 2668 &lt; 2962 &lt; 3308, which offers a quick check when entering new values.
        ''' </summary>
        Public ReadOnly Property FollowSpyField As Integer
            Get
               Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 2668
                    Case "WARBAND:  Native 1.134" : Return 2668
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2625
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2718
                    Case "WARBAND:  Brytenwalda 1.335" : Return 2793
                    Case "WARBAND:  Brytenwalda 1.36" : Return 2793
                    Case "WARBAND:  Custom Commander 1.326" : Return 2668
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2668
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 2668
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 2668
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2684
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2684
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2684
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 2684
                    Case "WF&S:  Native 1.143  (default)" : Return 2602
                    Case "WF&S:  Native 1.138 - 1.139" : Return 2668
                    Case "M&B:  Native 1.011  (default)" : Return 2173
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The distance to EscortLadyField is not constant either. It is 369 for Native 1.143 (2347
        ''' - 1978) but 360 for M&amp;B (1864 - 1504), so each property's numbers have to be entered
        ''' independently.
        ''' </summary>
        Public ReadOnly Property HuntDownFugitiveField As Integer
            Get
               Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 2347
                    Case "WARBAND:  Native 1.134" : Return 2347
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2304
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2397
                    Case "WARBAND:  Brytenwalda 1.335" : Return 2442
                    Case "WARBAND:  Brytenwalda 1.36" : Return 2442
                    Case "WARBAND:  Custom Commander 1.326" : Return 2347
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2347
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 2347
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 2347
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2363
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2363
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2363
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 2363
                    Case "WF&S:  Native 1.143  (default)" : Return 2293
                    Case "WF&S:  Native 1.138 - 1.139" : Return 2347
                    Case "M&B:  Native 1.011  (default)" : Return 1864
                End Select
            End Get
        End Property
        ''' <summary>
        ''' For every listed mod this returns the largest of the six numbered properties. An
        ''' unlisted modType still yields 0, as everywhere else in the structure.
        ''' </summary>
        Public ReadOnly Property IncriminateCommanderField As Integer
            Get
               Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3308
                    Case "WARBAND:  Native 1.134" : Return 3308
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 3265
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3358
                    Case "WARBAND:  Brytenwalda 1.335" : Return 3433
                    Case "WARBAND:  Brytenwalda 1.36" : Return 3433
                    Case "WARBAND:  Custom Commander 1.326" : Return 3308
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3308
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3308
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3308
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3324
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3324
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3324
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3324
                    Case "WF&S:  Native 1.143  (default)" : Return 3224
                    Case "WF&S:  Native 1.138 - 1.139" : Return 3308
                    Case "M&B:  Native 1.011  (default)" : Return 2795
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The step above HuntDownFugitiveField is 68 for the Native-valued mods, 1257 AD,
        ''' Brytenwalda 1.332 and Prophesy of Pendor (2415 - 2347 for Native). It is 64 for WF&amp;S
        ''' 1.143 and M&amp;B, and 98 for Brytenwalda 1.335 and 1.36, whose offset is 125 here
        ''' against 95 there.
        ''' </summary>
        Public ReadOnly Property KillMerchantField As Integer
            Get
               Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 2415
                    Case "WARBAND:  Native 1.134" : Return 2415
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2372
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2465
                    Case "WARBAND:  Brytenwalda 1.335" : Return 2540
                    Case "WARBAND:  Brytenwalda 1.36" : Return 2540
                    Case "WARBAND:  Custom Commander 1.326" : Return 2415
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2415
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 2415
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 2415
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2431
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2431
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2431
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 2431
                    Case "WF&S:  Native 1.143  (default)" : Return 2357
                    Case "WF&S:  Native 1.138 - 1.139" : Return 2415
                    Case "M&B:  Native 1.011  (default)" : Return 1928
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Adding a mod type means adding a Case line here and in each of the other six properties.
        ''' Any property left without it silently returns 0 for that mod.
        ''' </summary>
        Public ReadOnly Property LendCompanionField As Integer
            Get
               Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 2962
                    Case "WARBAND:  Native 1.134" : Return 2962
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2919
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3012
                    Case "WARBAND:  Brytenwalda 1.335" : Return 3087
                    Case "WARBAND:  Brytenwalda 1.36" : Return 3087
                    Case "WARBAND:  Custom Commander 1.326" : Return 2962
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2962
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 2962
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 2962
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2978
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2978
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2978
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 2978
                    Case "WF&S:  Native 1.143  (default)" : Return 2886
                    Case "WF&S:  Native 1.138 - 1.139" : Return 2962
                    Case "M&B:  Native 1.011  (default)" : Return 2457
                End Select
            End Get
        End Property
#End Region
    End Structure
End Class
End Namespace
