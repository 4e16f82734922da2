Namespace TweakMB
Partial Public Class EFC


#Region "TRIGGERS"

    Partial Structure _SimpleTriggers
        ''' <summary>
        ''' Index of the companion-management trigger for the selected game or mod. The value is
        ''' looked up on every read, so changing the selection in the form changes the result
        ''' without any reset.
        ''' </summary>
        Public ReadOnly Property CompanionManagement() As Integer '-trigger-
            Get
                ' Each label must match frmMain.modType exactly as the selector sets it, including
                ' the two spaces after the colon and before "(default)". A label that differs only
                ' in spacing never matches and falls to Case Else.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 368
                    Case "WARBAND:  Native 1.134" : Return 368
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 368
                    Case "WARBAND:  Brytenwalda 1.332" : Return 368
                    Case "WARBAND:  Brytenwalda 1.335" : Return 368
                    Case "WARBAND:  Brytenwalda 1.36" : Return 368
                    Case "WARBAND:  Custom Commander 1.326" : Return 368
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 368
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 368
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 368
                    ' Prophesy of Pendor builds use 349 instead of the 368 used by the other
                    ' Warband entries. For example, "WARBAND:  Prophesy of Pendor 3.41" gives 349,
                    ' while "WARBAND:  Native 1.143  (default)" gives 368.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 349
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 349
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 349
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 349
                    ' WF&S and M&B entries have their own values, 151 and 152, so a new game
                    ' family needs its own case rather than a copy of a Warband line.
                    Case "WF&S:  Native 1.143  (default)" : Return 151
                    Case "WF&S:  Native 1.138 - 1.139" : Return 151
                    Case "M&B:  Native 1.011  (default)" : Return 152
                    ' Case Else returns nothing, so the getter returns the Integer default 0 for
                    ' any unlisted or empty modType. Callers cannot tell that 0 from a real index.
                    Case Else
                End Select
            End Get
        End Property

    End Structure

#End Region

#Region "SKILLS"

    Partial Structure _Skills
        ''' <summary>
        ''' A Visual Basic structure must declare at least one instance field or event, and
        ''' properties do not count. This field meets that rule for _Skills.
        ''' </summary>
        Private filler As Boolean

        ''' <summary>
        ''' Skill identifier for the selected game. Every listed entry currently returns 5. Keep one
        ''' case per entry, so a mod that needs a different value only needs its own line changed.
        ''' </summary>
        Public ReadOnly Property skl_ironflesh() As Integer '-skillup-
            Get
                ' The labels must stay identical to the trigger table above. When a new entry is
                ' added to the selector, every property in both structures needs a matching case.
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
                    ' An unlisted modType falls through and returns 0.
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' This uses the same per-entry layout and the same fallback to 0 as skl_ironflesh.
        ''' </summary>
        Public ReadOnly Property skl_power_strike() As Integer '-skillup-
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
        ''' This uses the same per-entry layout and the same fallback to 0 as skl_ironflesh.
        ''' </summary>
        Public ReadOnly Property skl_power_throw() As Integer '-skillup-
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
        ''' This uses the same per-entry layout and the same fallback to 0 as skl_ironflesh.
        ''' </summary>
        Public ReadOnly Property skl_power_draw() As Integer '-skillup-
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
        ''' This uses the same per-entry layout and the same fallback to 0 as skl_ironflesh.
        ''' </summary>
        Public ReadOnly Property skl_weapon_master() As Integer '-skillup-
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
        ''' This uses the same per-entry layout and the same fallback to 0 as skl_ironflesh.
        ''' </summary>
        Public ReadOnly Property skl_shield() As Integer '-skillup-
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

    End Structure
#End Region

End Class
End Namespace
