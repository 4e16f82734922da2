' Maps the game or module label held in frmMain.modType to a fixed integer for each of the seven
' conversation entries named in the summaries. Each property is read-only, keeps no state of its
' own and re-runs its Select Case on every read, so the result follows whatever frmMain.modType
' holds at that moment and the label must be set before any property is read. A label matches only
' if its whole text is equal, including the doubled spaces and the "(default)" suffix. An unlisted
' label reaches the empty Case Else, the Get ends without a Return, and Visual Basic yields the
' Integer default, 0. In every property the "M&B:  Native 1.011  (default)" label gets one less
' than the value most WARBAND and WF&S labels get.
Namespace TweakMB
  Partial Public Class EFC

    Partial Public Structure _Conversation
      ''' <summary>
      ''' 'dlga_lord_lend_companion_end_lord_pretalk_1'
      ''' Return the index value per module.
      ''' </summary>
      Public ReadOnly Property dlga_lord_lend_companion_end_lord_pretalk_1() As Integer
        Get
        ' Seventeen labels are listed: fourteen WARBAND, two WF&S and one M&B. For example,
        ' "WARBAND:  Diplomacy 3.3.2" returns 38 here and "M&B:  Native 1.011  (default)" returns
        ' 37.
        Select Case (frmMain.modType)
          ' The cases are tested in order and the first match returns at once, so the order of
          ' these Case lines does not change the result as long as no label appears twice.
          Case "WARBAND:  Native 1.143  (default)"
            Return 38
          Case "WARBAND:  Native 1.134"
            Return 38
          Case "WARBAND:  1257 AD 0.95pre10"
            Return 38
          Case "WARBAND:  Brytenwalda 1.332"
            Return 38
          ' Brytenwalda 1.335 and 1.36 are the only labels in the whole structure that depart from
          ' their family's common value, returning 42 instead of 38. Brytenwalda 1.332 keeps 38,
          ' so changing one Brytenwalda entry does not carry over to the others.
          Case "WARBAND:  Brytenwalda 1.335"
            Return 42
          Case "WARBAND:  Brytenwalda 1.36"
            Return 42
          Case "WARBAND:  Custom Commander 1.326"
            Return 38
          Case "WARBAND:  Diplomacy 3.3.2"
            Return 38
          Case "WARBAND:  Floris Mod Pack 2.30"
            Return 38
          Case "WARBAND:  Floris Mod Pack 2.40"
            Return 38
          Case "WARBAND:  Prophesy of Pendor 3.204"
            Return 38
          Case "WARBAND:  Prophesy of Pendor 3.205"
            Return 38
          Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
            Return 38
          Case "WARBAND:  Prophesy of Pendor 3.41"
            Return 38
          Case "WF&S:  Native 1.143  (default)"
            Return 38
          Case "WF&S:  Native 1.138 - 1.139"
            Return 38
          ' The M&B label is the only one below the common value here: 37 against 38.
          Case "M&B:  Native 1.011  (default)"
            Return 37
          ' Case Else has no body, so an unlisted label makes this property return 0 rather than
          ' raise an error. No listed case in this structure returns 0, so a 0 from any of these
          ' properties means the label was not matched.
          Case Else
        End Select
        End Get
      End Property
      ''' <summary>
      ''' 'dlga_lord_report_to_army_completed_close_window'
      ''' Return the index value per module.
      ''' </summary>
      Public ReadOnly Property dlga_lord_report_to_army_completed_close_window() As Integer
        Get
        ' This property and dlga_lord_mission_told_deliver_cattle_to_army_accepted_close_window
        ' return the same numbers for every label: 46, or 45 for M&B. They are separate Select
        ' blocks, so editing one does not update the other.
        Select Case (frmMain.modType)
          Case "WARBAND:  Native 1.143  (default)"
            Return 46
          Case "WARBAND:  Native 1.134"
            Return 46
          Case "WARBAND:  1257 AD 0.95pre10"
            Return 46
          Case "WARBAND:  Brytenwalda 1.332"
            Return 46
          Case "WARBAND:  Brytenwalda 1.335"
            Return 46
          Case "WARBAND:  Brytenwalda 1.36"
            Return 46
          Case "WARBAND:  Custom Commander 1.326"
            Return 46
          Case "WARBAND:  Diplomacy 3.3.2"
            Return 46
          Case "WARBAND:  Floris Mod Pack 2.30"
            Return 46
          Case "WARBAND:  Floris Mod Pack 2.40"
            Return 46
          Case "WARBAND:  Prophesy of Pendor 3.204"
            Return 46
          Case "WARBAND:  Prophesy of Pendor 3.205"
            Return 46
          Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
            Return 46
          Case "WARBAND:  Prophesy of Pendor 3.41"
            Return 46
          Case "WF&S:  Native 1.143  (default)"
            Return 46
          Case "WF&S:  Native 1.138 - 1.139"
            Return 46
          ' Here too the M&B value is one below the rest: 45 against 46.
          Case "M&B:  Native 1.011  (default)"
            Return 45
          Case Else
        End Select
        End Get
      End Property
      ''' <summary>
      ''' 'dlga_lord_mission_told_deliver_cattle_to_army_accepted_close_window'
      ''' Return the index value per module.
      ''' </summary>
      Public ReadOnly Property dlga_lord_mission_told_deliver_cattle_to_army_accepted_close_window() As Integer
        Get
        ' Same mapping as dlga_lord_report_to_army_completed_close_window. For example, "WF&S:
        ' Native 1.138 - 1.139" returns 46, and the M&B label returns 45.
        Select Case (frmMain.modType)
          Case "WARBAND:  Native 1.143  (default)"
            Return 46
          Case "WARBAND:  Native 1.134"
            Return 46
          Case "WARBAND:  1257 AD 0.95pre10"
            Return 46
          Case "WARBAND:  Brytenwalda 1.332"
            Return 46
          Case "WARBAND:  Brytenwalda 1.335"
            Return 46
          Case "WARBAND:  Brytenwalda 1.36"
            Return 46
          Case "WARBAND:  Custom Commander 1.326"
            Return 46
          Case "WARBAND:  Diplomacy 3.3.2"
            Return 46
          Case "WARBAND:  Floris Mod Pack 2.30"
            Return 46
          Case "WARBAND:  Floris Mod Pack 2.40"
            Return 46
          Case "WARBAND:  Prophesy of Pendor 3.204"
            Return 46
          Case "WARBAND:  Prophesy of Pendor 3.205"
            Return 46
          Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
            Return 46
          Case "WARBAND:  Prophesy of Pendor 3.41"
            Return 46
          Case "WF&S:  Native 1.143  (default)"
            Return 46
          Case "WF&S:  Native 1.138 - 1.139"
            Return 46
          Case "M&B:  Native 1.011  (default)"
            Return 45
          ' An empty Case Else leaves the Get without a Return, so an unmatched label yields 0.
          Case Else
        End Select
        End Get
      End Property
      ''' <summary>
      ''' 'dlga_lord_start_lord_deliver_cattle_to_army_thank'
      ''' Return the index value per module.
      ''' </summary>
      Public ReadOnly Property dlga_lord_start_lord_deliver_cattle_to_army_thank() As Integer
        Get
        ' Every WARBAND and WF&S label maps to 74 and only the M&B label maps to 73. The single
        ' split in this property is between the M&B label and all the others.
        Select Case (frmMain.modType)
          Case "WARBAND:  Native 1.143  (default)"
            Return 74
          Case "WARBAND:  Native 1.134"
            Return 74
          Case "WARBAND:  1257 AD 0.95pre10"
            Return 74
          Case "WARBAND:  Brytenwalda 1.332"
            Return 74
          Case "WARBAND:  Brytenwalda 1.335"
            Return 74
          Case "WARBAND:  Brytenwalda 1.36"
            Return 74
          Case "WARBAND:  Custom Commander 1.326"
            Return 74
          Case "WARBAND:  Diplomacy 3.3.2"
            Return 74
          Case "WARBAND:  Floris Mod Pack 2.30"
            Return 74
          Case "WARBAND:  Floris Mod Pack 2.40"
            Return 74
          Case "WARBAND:  Prophesy of Pendor 3.204"
            Return 74
          Case "WARBAND:  Prophesy of Pendor 3.205"
            Return 74
          Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
            Return 74
          Case "WARBAND:  Prophesy of Pendor 3.41"
            Return 74
          Case "WF&S:  Native 1.143  (default)"
            Return 74
          Case "WF&S:  Native 1.138 - 1.139"
            Return 74
          Case "M&B:  Native 1.011  (default)"
            Return 73
          ' An unmatched label gives 0 here as well, well below the 73 and 74 that the listed
          ' labels get.
          Case Else
        End Select
        End Get
      End Property
      ''' <summary>
      ''' 'dlga_lord_mission_told_scout_waypoints_accepted_close_window'
      ''' Return the index value per module.
      ''' </summary>
      Public ReadOnly Property dlga_lord_mission_told_scout_waypoints_accepted_close_window() As Integer
        Get
        ' For example, "WARBAND:  Prophesy of Pendor 3.41" returns 49, while "M&B:  Native 1.011
        ' (default)" returns 48.
        Select Case (frmMain.modType)
          Case "WARBAND:  Native 1.143  (default)"
            Return 49
          Case "WARBAND:  Native 1.134"
            Return 49
          Case "WARBAND:  1257 AD 0.95pre10"
            Return 49
          Case "WARBAND:  Brytenwalda 1.332"
            Return 49
          Case "WARBAND:  Brytenwalda 1.335"
            Return 49
          Case "WARBAND:  Brytenwalda 1.36"
            Return 49
          Case "WARBAND:  Custom Commander 1.326"
            Return 49
          Case "WARBAND:  Diplomacy 3.3.2"
            Return 49
          Case "WARBAND:  Floris Mod Pack 2.30"
            Return 49
          Case "WARBAND:  Floris Mod Pack 2.40"
            Return 49
          Case "WARBAND:  Prophesy of Pendor 3.204"
            Return 49
          Case "WARBAND:  Prophesy of Pendor 3.205"
            Return 49
          Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
            Return 49
          Case "WARBAND:  Prophesy of Pendor 3.41"
            Return 49
          Case "WF&S:  Native 1.143  (default)"
            Return 49
          Case "WF&S:  Native 1.138 - 1.139"
            Return 49
          Case "M&B:  Native 1.011  (default)"
            Return 48
          ' With no Return under Case Else, a label spelled with one space where the list has two
          ' falls here and reads 0.
          Case Else
        End Select
        End Get
      End Property
      ''' <summary>
      ''' 'dlga_lord_start_lord_scout_waypoints_thank'
      ''' Return the index value per module.
      ''' </summary>
      Public ReadOnly Property dlga_lord_start_lord_scout_waypoints_thank() As Integer
        Get
        ' To support a new label, a Case must be added to this property and to each of the other
        ' six. A label missing from any one of them makes that property alone return 0 while the
        ' rest return real values.
        Select Case (frmMain.modType)
          Case "WARBAND:  Native 1.143  (default)"
            Return 62
          Case "WARBAND:  Native 1.134"
            Return 62
          Case "WARBAND:  1257 AD 0.95pre10"
            Return 62
          Case "WARBAND:  Brytenwalda 1.332"
            Return 62
          Case "WARBAND:  Brytenwalda 1.335"
            Return 62
          Case "WARBAND:  Brytenwalda 1.36"
            Return 62
          Case "WARBAND:  Custom Commander 1.326"
            Return 62
          Case "WARBAND:  Diplomacy 3.3.2"
            Return 62
          Case "WARBAND:  Floris Mod Pack 2.30"
            Return 62
          Case "WARBAND:  Floris Mod Pack 2.40"
            Return 62
          Case "WARBAND:  Prophesy of Pendor 3.204"
            Return 62
          Case "WARBAND:  Prophesy of Pendor 3.205"
            Return 62
          Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
            Return 62
          Case "WARBAND:  Prophesy of Pendor 3.41"
            Return 62
          Case "WF&S:  Native 1.143  (default)"
            Return 62
          Case "WF&S:  Native 1.138 - 1.139"
            Return 62
          Case "M&B:  Native 1.011  (default)"
            ' The M&B value sits one below the common 62, following the same pattern as every
            ' other property.
            Return 61
          Case Else
        End Select
        End Get
      End Property
      ''' <summary>
      ''' 'dlga_party_encounter_offer_dont_fight_close_window'
      ''' Return the index value per module.
      ''' </summary>
      Public ReadOnly Property dlga_party_encounter_offer_dont_fight_close_window() As Integer
        Get
        ' Numbers from different properties overlap: the 37 returned here for every WARBAND and
        ' WF&S label equals the M&B value of dlga_lord_lend_companion_end_lord_pretalk_1. A
        ' returned number can only be read together with the property it came from.
        Select Case (frmMain.modType)
          Case "WARBAND:  Native 1.143  (default)"
            Return 37
          Case "WARBAND:  Native 1.134"
            Return 37
          Case "WARBAND:  1257 AD 0.95pre10"
            Return 37
          Case "WARBAND:  Brytenwalda 1.332"
            Return 37
          Case "WARBAND:  Brytenwalda 1.335"
            Return 37
          Case "WARBAND:  Brytenwalda 1.36"
            Return 37
          Case "WARBAND:  Custom Commander 1.326"
            Return 37
          Case "WARBAND:  Diplomacy 3.3.2"
            Return 37
          Case "WARBAND:  Floris Mod Pack 2.30"
            Return 37
          Case "WARBAND:  Floris Mod Pack 2.40"
            Return 37
          Case "WARBAND:  Prophesy of Pendor 3.204"
            Return 37
          Case "WARBAND:  Prophesy of Pendor 3.205"
            Return 37
          Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
            Return 37
          Case "WARBAND:  Prophesy of Pendor 3.41"
            Return 37
          Case "WF&S:  Native 1.143  (default)"
            Return 37
          Case "WF&S:  Native 1.138 - 1.139"
            Return 37
          Case "M&B:  Native 1.011  (default)"
            ' The M&B label returns 36, one below the 37 shared by every other listed label.
            Return 36
          ' As in every property above, an unlisted label ends here and the property returns 0.
          Case Else
        End Select
        End Get
      End Property

    End Structure
  End Class
End Namespace
