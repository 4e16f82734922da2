Namespace TweakMB
Partial Public Class EFC

    Partial Public Structure _Conversation

        ''' <summary>
        ''' Each property in this structure maps the mod chosen in frmMain.modType to one fixed
        ''' integer, with a hard-coded row per supported mod string. No value is cached, so a
        ''' property read after modType changes gives the value for the new mod. For this property,
        ''' every listed Warband and WF&amp;S entry gives 16.
        ''' </summary>
        Public ReadOnly Property dlga_mayor_investment_possible_mayor_pretalk_1 As Integer
            Get
                ' Each Case matches one exact mod label, including the double space after the
                ' colon and the double space before "(default)". A label that differs in spacing
                ' or wording falls through to Case Else.
                Select Case frmMain.modType
                    ' Rows are one per mod version, even where several rows share a value. To
                    ' support another mod, add a row for its exact label here and in every sibling
                    ' property that should know it.
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Brytenwalda 1.335" : Return 16
                    Case "WARBAND:  Brytenwalda 1.36" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 16
                    Case "WF&S:  Native 1.143  (default)" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139" : Return 16
                    ' The original Mount&Blade entry gives -1, the only listed mod that does not
                    ' get 16. A caller that uses the result must handle this value separately from
                    ' the Warband-era results.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    ' Case Else has no Return, so the getter ends without setting a value and VB
                    ' returns Integer's default, 0. An unlisted mod label therefore yields 0
                    ' rather than -1. Callers cannot tell this 0 apart from a real entry of 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This property follows the same mapping scheme as the one above it. All sixteen Warband
        ''' and WF&amp;S labels give 35, and only the original Mount&amp;Blade label differs.
        ''' </summary>
        Public ReadOnly Property dlga_mayor_investment_possible_mayor_investment As Integer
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
                    Case "WF&S:  Native 1.143  (default)" : Return 35
                    Case "WF&S:  Native 1.138 - 1.139" : Return 35
                    ' The original Mount&Blade again gets -1. Any label outside this list, as
                    ' above, gets 0 through the empty Case Else.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Unlike its neighbours, this value is not uniform across the Warband mods. Most labels
        ''' give 13, but two Brytenwalda releases give -1, the same as the original Mount&amp;Blade.
        ''' </summary>
        Public ReadOnly Property dlga_mayor_investment_possible_mayor_pretalk_2 As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 13
                    Case "WARBAND:  Native 1.134" : Return 13
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 13
                    Case "WARBAND:  Brytenwalda 1.332" : Return 13
                    ' Brytenwalda 1.332 gives 13 on the row above, while 1.335 and 1.36 give -1. A
                    ' caller with the 1.335 label therefore gets -1, not 13, even though the three
                    ' releases share a mod name.
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return 13
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 13
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 13
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 13
                    Case "WF&S:  Native 1.143  (default)" : Return 13
                    Case "WF&S:  Native 1.138 - 1.139" : Return 13
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    ' An unlisted label returns 0 here too. That keeps it distinct from the
                    ' explicit -1 rows for the two later Brytenwalda releases and for the original
                    ' Mount&Blade.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This value is 132 for every Warband and WF&amp;S label. It is -1 for the original
        ''' Mount&amp;Blade and 0 for anything unlisted.
        ''' </summary>
        Public ReadOnly Property dlga_mayor_investment_confirm_mayor_investment_purchase As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 132
                    Case "WARBAND:  Native 1.134" : Return 132
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 132
                    Case "WARBAND:  Brytenwalda 1.332" : Return 132
                    Case "WARBAND:  Brytenwalda 1.335" : Return 132
                    Case "WARBAND:  Brytenwalda 1.36" : Return 132
                    Case "WARBAND:  Custom Commander 1.326" : Return 132
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 132
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 132
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 132
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 132
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 132
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 132
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 132
                    Case "WF&S:  Native 1.143  (default)" : Return 132
                    Case "WF&S:  Native 1.138 - 1.139" : Return 132
                    ' The original Mount&Blade is the only listed label that does not give 132.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property
    End Structure

    Partial Public Structure _Factions
        ''' <summary>
        ''' A VB structure must declare at least one instance field or non-custom event. This
        ''' Boolean meets that rule for _Factions, and nothing in this file reads or writes it.
        ''' </summary>
        Private filler As Boolean

        ''' <summary>
        ''' Faction values use the same modType lookup as the conversation values above. Here,
        ''' however, the original Mount&amp;Blade label is mapped like the rest instead of getting
        ''' -1.
        ''' </summary>
        Public ReadOnly Property fac_outlaws As Integer
            Get
                ' Every listed label, all seventeen including the original Mount&Blade, returns 5.
                ' Only an unlisted label differs, getting 0 through the empty Case Else.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Brytenwalda 1.335" : Return 5
                    Case "WARBAND:  Brytenwalda 1.36" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 5
                    Case "WF&S:  Native 1.143  (default)" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139" : Return 5
                    ' The original Mount&Blade row returns 5, matching the Warband rows. So in
                    ' this structure, -1 never comes back from any listed label.
                    Case "M&B:  Native 1.011  (default)" : Return 5
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This property returns 5 for every listed mod, the same number as fac_outlaws. For
        ''' example, with modType set to the Diplomacy 3.3.2 label, fac_outlaws, fac_player_faction
        ''' and fac_player_supporters_faction all read 5. Code comparing these properties for one
        ''' mod will therefore find them equal.
        ''' </summary>
        Public ReadOnly Property fac_player_faction As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Brytenwalda 1.335" : Return 5
                    Case "WARBAND:  Brytenwalda 1.36" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 5
                    Case "WF&S:  Native 1.143  (default)" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139" : Return 5
                    Case "M&B:  Native 1.011  (default)" : Return 5
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This property uses the same mapping as the two above, 5 for all seventeen listed labels
        ''' and 0 otherwise. A change to one mod's faction numbering has to be entered in each of
        ''' these three properties separately.
        ''' </summary>
        Public ReadOnly Property fac_player_supporters_faction As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Brytenwalda 1.335" : Return 5
                    Case "WARBAND:  Brytenwalda 1.36" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 5
                    Case "WF&S:  Native 1.143  (default)" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139" : Return 5
                    ' This is the last listed row. Any new mod label must be added above Case
                    ' Else, or this property returns 0 for it.
                    Case "M&B:  Native 1.011  (default)" : Return 5
                    Case Else
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
