' Supplies per-game integer values for a set of conversation entries, with one read-only property
' per entry whose value is chosen from the text of frmMain.modType. Every getter is a stateless
' Select Case over that one shared string, so the same property can give different numbers when
' the selected game or mod changes, and modType has to be set before any property is read. A
' string that equals none of the Case labels, including the doubled spaces after each colon,
' leaves the getter without a Return, so Visual Basic yields the Integer default 0.
Namespace TweakMB
Partial Public Class EFC

    '###  CLASS _CONVERSATION  ###
#Region "_Conversation"
    Partial Structure _Conversation

        ''' <summary>
        ''' The value depends on the game family: 16 for the Native-based Warband and WF&amp;S
        ''' labels (Native, Brytenwalda, Diplomacy), 15 for the M&amp;B Native label, and -1 for
        ''' 1257 AD, Custom Commander, Floris and Pendor.
        ''' </summary>
        Public ReadOnly Property dlga_companion_quitting_response_companion_quitting_no() As Integer
            Get
                ' Each label is compared as a whole string, so renaming a mod option means editing
                ' the same Case text in every property of this structure; a label missed in one
                ' property makes that property fall through to 0 for that mod.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    ' The explicit -1 keeps these mods apart from an unlisted mod type, which gets
                    ' 0 from the missing Return.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Brytenwalda 1.335" : Return 16
                    Case "WARBAND:  Brytenwalda 1.36" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1

                    ' In this property the WF&S labels use the same number as Native Warband.
                    Case "WF&S:  Native 1.143  (default)" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139" : Return 16

                    ' The M&B label is one lower here (15 against 16). Most properties below show
                    ' the same offset of one.
                    Case "M&B:  Native 1.011  (default)" : Return 15
                End Select
            End Get
        End Property
        '----------------------------------------------------------------------------------------------------
        Public ReadOnly Property dlga_village_elder_deliver_grain_mission_accept_close_window() As Integer
            Get
                ' Every Warband and WF&S label gives 22 and M&B gives 21. For example, with
                ' modType set to the 1257 AD label this getter returns 22, while the
                ' companion-quitting property above returns -1 for that same label.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 22
                    Case "WARBAND:  Native 1.134" : Return 22
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 22
                    Case "WARBAND:  Brytenwalda 1.332" : Return 22
                    Case "WARBAND:  Brytenwalda 1.335" : Return 22
                    Case "WARBAND:  Brytenwalda 1.36" : Return 22
                    Case "WARBAND:  Custom Commander 1.326" : Return 22
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 22

                    Case "WF&S:  Native 1.143  (default)" : Return 22
                    Case "WF&S:  Native 1.138 - 1.139" : Return 22

                    ' This is the only branch with a different value in this property.
                    Case "M&B:  Native 1.011  (default)" : Return 21
                End Select
            End Get
        End Property
        '----------------------------------------------------------------------------------------------------
        Public ReadOnly Property dlga_village_elder_deliver_grain_thank_village_elder_deliver_grain_thank_2() As Integer
            Get
                ' This property has the same shape at a different number: 47 for every Warband and
                ' WF&S label, and 46 for the M&B label.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 47
                    Case "WARBAND:  Native 1.134" : Return 47
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 47
                    Case "WARBAND:  Brytenwalda 1.332" : Return 47
                    Case "WARBAND:  Brytenwalda 1.335" : Return 47
                    Case "WARBAND:  Brytenwalda 1.36" : Return 47
                    Case "WARBAND:  Custom Commander 1.326" : Return 47
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 47
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 47
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 47
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 47
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 47
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 47
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 47

                    Case "WF&S:  Native 1.143  (default)" : Return 47
                    Case "WF&S:  Native 1.138 - 1.139" : Return 47

                    ' This value is one below the 47 shared by the other labels.
                    Case "M&B:  Native 1.011  (default)" : Return 46
                End Select
            End Get
        End Property
        '----------------------------------------------------------------------------------------------------
        Public ReadOnly Property dlga_village_elder_deliver_cattle_mission_accept_close_window() As Integer
            Get
                ' This property returns the same values as the grain mission-accept property (22,
                ' or 21 for M&B). Because the two are separate Select blocks, editing one does not
                ' change the other.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 22
                    Case "WARBAND:  Native 1.134" : Return 22
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 22
                    Case "WARBAND:  Brytenwalda 1.332" : Return 22
                    Case "WARBAND:  Brytenwalda 1.335" : Return 22
                    Case "WARBAND:  Brytenwalda 1.36" : Return 22
                    Case "WARBAND:  Custom Commander 1.326" : Return 22
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 22

                    Case "WF&S:  Native 1.143  (default)" : Return 22
                    Case "WF&S:  Native 1.138 - 1.139" : Return 22

                    ' This value matches the M&B value in the grain mission-accept property.
                    Case "M&B:  Native 1.011  (default)" : Return 21
                End Select
            End Get
        End Property
        '----------------------------------------------------------------------------------------------------
        Public ReadOnly Property dlga_start_village_elder_deliver_cattle_thank() As Integer
            Get
                ' This is the only property here where the two WF&S labels disagree. WF&S Native
                ' 1.143 returns 66, WF&S 1.138 - 1.139 keeps the Warband value 53, and M&B returns
                ' 62. So in this property the M&B value is not the Warband value minus one.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 53
                    Case "WARBAND:  Native 1.134" : Return 53
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 53
                    Case "WARBAND:  Brytenwalda 1.332" : Return 53
                    Case "WARBAND:  Brytenwalda 1.335" : Return 53
                    Case "WARBAND:  Brytenwalda 1.36" : Return 53
                    Case "WARBAND:  Custom Commander 1.326" : Return 53
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 53
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 53
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 53
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 53
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 53
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 53
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 53

                    ' This label is the only one that departs from 53 among the Warband and WF&S
                    ' labels in this property. Reading the property with this modType returns 66.
                    Case "WF&S:  Native 1.143  (default)" : Return 66
                    ' The older WF&S label stays with the Warband numbering even though the newer
                    ' WF&S label does not.
                    Case "WF&S:  Native 1.138 - 1.139" : Return 53

                    ' This value is 9 above the Warband 53, unlike the minus-one offset used by
                    ' the M&B label elsewhere in this structure.
                    Case "M&B:  Native 1.011  (default)" : Return 62
                End Select
            End Get
        End Property
        '----------------------------------------------------------------------------------------------------
        Public ReadOnly Property dlga_village_elder_train_peasants_against_bandits_mission_accept_close_window() As Integer
            Get
                ' This is the third mission-accept entry with the same split as the grain and
                ' cattle properties: 22 for all Warband and WF&S labels and 21 for M&B.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 22
                    Case "WARBAND:  Native 1.134" : Return 22
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 22
                    Case "WARBAND:  Brytenwalda 1.332" : Return 22
                    Case "WARBAND:  Brytenwalda 1.335" : Return 22
                    Case "WARBAND:  Brytenwalda 1.36" : Return 22
                    Case "WARBAND:  Custom Commander 1.326" : Return 22
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 22

                    Case "WF&S:  Native 1.143  (default)" : Return 22
                    Case "WF&S:  Native 1.138 - 1.139" : Return 22

                    ' This keeps the M&B value one lower, as in the other two mission-accept
                    ' properties.
                    Case "M&B:  Native 1.011  (default)" : Return 21
                End Select
            End Get
        End Property
        '----------------------------------------------------------------------------------------------------
        Public ReadOnly Property dlga_tavernkeeper_deliver_wine_tavernkeeper_pretalk() As Integer
            Get
                ' Every Warband and WF&S label gives 80 and M&B gives 79. For example, setting
                ' modType to "M&B:  Native 1.011  (default)" skips all sixteen earlier Case labels
                ' and reaches the last one, which returns 79.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 80
                    Case "WARBAND:  Native 1.134" : Return 80
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 80
                    Case "WARBAND:  Brytenwalda 1.332" : Return 80
                    Case "WARBAND:  Brytenwalda 1.335" : Return 80
                    Case "WARBAND:  Brytenwalda 1.36" : Return 80
                    Case "WARBAND:  Custom Commander 1.326" : Return 80
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 80
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 80
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 80
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 80
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 80
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 80
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 80

                    ' The WF&S labels share the Warband value 80 here, unlike the split seen in
                    ' the cattle-thank property.
                    Case "WF&S:  Native 1.143  (default)" : Return 80
                    Case "WF&S:  Native 1.138 - 1.139" : Return 80

                    ' This is the last Case of the structure. A modType outside these seventeen
                    ' labels ends the getter without a Return, so the property reads 0.
                    Case "M&B:  Native 1.011  (default)" : Return 79
                End Select
            End Get
        End Property
        '----------------------------------------------------------------------------------------------------
    End Structure

#End Region

End Class
End Namespace
