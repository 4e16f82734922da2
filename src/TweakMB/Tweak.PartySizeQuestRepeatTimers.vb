Imports System.IO
Imports System.IO.Compression
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices
Imports TweakMB

Namespace TweakMB
Partial Public Class Tweak

#Region "Structures"

    Partial Public Structure _PartySize

        '###################################################
        '###  New code for finding ADDRESS or INDEX for _PartySize fields
        '###  ...this is the last of the structs to convert to auto-index. 
        '###  It was moved to the end of the file, to keep old code format similar 
        '###  (because it is a struct I do not like messing with).

        'Party Members for Good Leadership of the Player's LEADER
        'SOURCE:  Default amount for WF&S=64, Warband=-1(ignored).  
        '         Not possible to view in Warband ME, because it is ignored.
        'USAGE:  Decorative only (affects nothing, default too high/ignored by Warband).
        'NOTES:  Decorative only (affects nothing, default too high/ignored by Warband).
        Public ReadOnly Property SizePerLeadershipGoodField() As Integer
            Get
                ' Each Case text must match frmMain.modType exactly, including the double space
                ' after the colon and before "(default)". A mod string not listed here falls off
                ' the end of the Get and returns 0, not -1. A new mod therefore needs a Case in
                ' every property of these structures.
                Select Case frmMain.modType
                    ' -1 marks a value the selected game does not use. In this structure, only
                    ' WF&S Native 1.143 gets a real default.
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
                    ' The three per-leadership defaults for this build rise with leadership: Poor
                    ' 38, Average 53, Good 64.
                    Case "WF&S:  Native 1.143  (default)" : Return 64
                    ' Older WF&S builds get -1 in this structure but still get a real record index
                    ' from GrainDeliveryField.
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        'Party Members for Poor Leadership of the Player's LEADER
        'SOURCE:  Default amount for WF&S/M&B=38.  (Warband=-1)
        '         Not possible to edit in Warband (always -1).
        Public ReadOnly Property SizePerLeadershipPoorField() As Integer
            Get
                ' This is the same Case list as SizePerLeadershipGoodField. Keep the lists in step
                ' so that every mod resolves in every property.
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
                    Case "WF&S:  Native 1.143  (default)" : Return 38
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        'Party Members for Average Leadership of the Player's LEADER
        'SOURCE:  Default amount for WF&S/M&B=53.  (Warband=-1)
        '         Not possible to edit in Warband (always -1).
        Public ReadOnly Property SizePerLeadershipAverageField() As Integer
            Get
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
                    Case "WF&S:  Native 1.143  (default)" : Return 53
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        'Base Party Members for Good Leadership of the Player's LEADER
        'SOURCE:  Default amount for WF&S=59, Warband=-1(ignored).  M&B has no Base!
        '         Not possible to view in Warband ME, because it is ignored.
        'USAGE:  Decorative only (affects nothing, default too high/ignored by Warband).
        'NOTES:  Decorative only (affects nothing, default too high/ignored by Warband).
        Public ReadOnly Property BasePartySizeGoodField() As Integer
            Get
                ' The Base defaults for WF&S Native 1.143 run exactly 5 below the matching
                ' SizePerLeadership defaults: 59 vs 64, 33 vs 38, 48 vs 53.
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
                    Case "WF&S:  Native 1.143  (default)" : Return 59
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        'Base Party Members for Poor Leadership of the Player's LEADER
        'SOURCE:  Default amount for WF&S=33 (M&B has no Base!)  (Warband=-1)
        '         Not possible to edit in Warband (always -1).
        Public ReadOnly Property BasePartySizePoorField() As Integer
            Get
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
                    ' 33 keeps the gap of 5 below the Poor per-leadership default of 38.
                    Case "WF&S:  Native 1.143  (default)" : Return 33
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        'Base Party Members for Average Leadership of the Player's LEADER
        'SOURCE:  Default amount for WF&S=48.  (Warband=-1)
        '         Not possible to edit in Warband (always -1).
        Public ReadOnly Property BasePartySizeAverageField() As Integer
            Get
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
                    ' 48 keeps the gap of 5 below the Average per-leadership default of 53.
                    Case "WF&S:  Native 1.143  (default)" : Return 48
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

    End Structure

    'Warband:  QuestRepeatTimers found at ID_strings.txt, #0 to #16
    '       :  There is no feedback when next allowed quest is up, except RETRY or ASK when talking.
    '          Strings do not offer any intel about how many days remain.
    'WF&S   :  0x351B780 had the time, but the Delivery number followed the Found Item value.
    '       :  There were also nine extra blank ASK-for-quest dialog choices;  removed.
    '       :  QuestRepeatTimerVillageHunt = 358 - searched for in vain!!
    'M&B    :  Where is the Delivery number?
    Partial Public Structure _QuestRepeatTimersVillage

        ''' <summary>
        ''' GrainDeliveryField reads only frmMain.modType and never these members, so setting
        ''' GrainDelivery does not change the index it returns.
        ''' </summary>
        Public GrainDelivery As String
        Public CattleDelivery As String
        Public TrainVillagers As String
        Public EldersRepeat As String
        Public AddMeetToMenu As String
        Public AddMeetToMenuAdded As Boolean

        'Delivery of Grain value (MB = Probably in decimal form)
        'Source for Warband=114, for WF&S=148, for M&B=38
        'Warband:  114 is this an offset?!  Instead, there are ID_strings.txt found at #0.
        'WF&S  :  0x351B780
        '   428     0     0   357   “grain_delivery_time”
        '   438     0     0   106   “village_cattle_delivery_time”
        '   455     0     0   358   “village_training_time”
        '   461     0     0   359   “elders_money_time”
        'M&B    :  
        '   363     0     0    39   “castle_prison_time”
        '   364     0     0    40   “deserters_time”
        '   365     0     0    41   “sheila_time”
        '   368     0     0  1007   “quest_troublesome_bandits_time”
        '   369     0     0    38   but still counts the 38 time, before next MEET is not blank.
        Public ReadOnly Property GrainDeliveryField() As Integer
            Get
                ' Returns a record index, not a number of days. All Warband builds share 563
                ' except the Prophesy of Pendor builds, which use 575 (12 higher).
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 563
                    Case "WARBAND:  Native 1.134" : Return 563
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 563
                    Case "WARBAND:  Brytenwalda 1.332" : Return 563
                    Case "WARBAND:  Brytenwalda 1.335" : Return 563
                    Case "WARBAND:  Brytenwalda 1.36" : Return 563
                    Case "WARBAND:  Custom Commander 1.326" : Return 563
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 563
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 563
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 563
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 575
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 575
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 575
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 575
                    ' WF&S Native 1.143 uses 358, while the older WF&S 1.138 - 1.139 uses the
                    ' Warband index 563, so the two WF&S Cases cannot be merged.
                    Case "WF&S:  Native 1.143  (default)" : Return 358
                    Case "WF&S:  Native 1.138 - 1.139" : Return 563
                    ' Unlike the party size properties, M&B gets a real value here (262) rather
                    ' than -1.
                    Case "M&B:  Native 1.011  (default)" : Return 262 'M&B Grain differs!
                End Select
            End Get
        End Property

    End Structure

#End Region

End Class
End Namespace
