' Maps the mod label held in frmMain.modType to integer IDs for two presentations, with one
' read-only property each on the _Presentations part of EFC. Each getter reads the label again on
' every call, so nothing is cached and a change of label takes effect on the next read. A label
' that matches no Case leaves the getter's result at the Integer default of 0.
Namespace MB_test
Partial Public Class EFC
    Partial Public Structure _Presentations
        ''' <summary>
        ''' Assigning to the property name sets the value returned at End Get. The ID differs by
        ''' mod: the Floris Mod Pack 2.40 label yields 3191, the Brytenwalda and Diplomacy labels
        ''' both yield 2788, and several labels share 2117.
        ''' </summary>
        Public ReadOnly Property prsnt_budget_report() As Integer
            Get
                ' The label must match a Case text exactly, including the double spaces after the
                ' colon, or no branch runs and 0 comes back.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        prsnt_budget_report = 2117
                    Case "WARBAND:  Native 1.134"
                        prsnt_budget_report = 2117
                    Case "WARBAND:  1257 AD 0.95pre10"
                        prsnt_budget_report = 2818
                    Case "WARBAND:  Brytenwalda 1.332"
                        prsnt_budget_report = 2788
                    Case "WARBAND:  Custom Commander 1.326"
                        prsnt_budget_report = 2117
                    Case "WARBAND:  Diplomacy 3.3.2"
                        prsnt_budget_report = 2788
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        prsnt_budget_report = 3191
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        prsnt_budget_report = 3191
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        prsnt_budget_report = 2117
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        prsnt_budget_report = 2121
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        prsnt_budget_report = 2121
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        prsnt_budget_report = 2117
                    Case "M&B:  Native 1.011  (default)"
                        ' This -1 differs from the 0 that an unlisted label produces, so the two
                        ' outcomes can be told apart.
                        prsnt_budget_report = -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every listed WARBAND and WF&amp;S label yields 38, and only the M&amp;B label maps to
        ''' something else.
        ''' </summary>
        Public ReadOnly Property prsnt_name_kingdom() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        prsnt_name_kingdom = 38
                    Case "WARBAND:  Native 1.134"
                        prsnt_name_kingdom = 38
                    Case "WARBAND:  1257 AD 0.95pre10"
                        prsnt_name_kingdom = 38
                    Case "WARBAND:  Brytenwalda 1.332"
                        prsnt_name_kingdom = 38
                    Case "WARBAND:  Custom Commander 1.326"
                        prsnt_name_kingdom = 38
                    Case "WARBAND:  Diplomacy 3.3.2"
                        prsnt_name_kingdom = 38
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        prsnt_name_kingdom = 38
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        prsnt_name_kingdom = 38
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        prsnt_name_kingdom = 38
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        prsnt_name_kingdom = 38
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        prsnt_name_kingdom = 38
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        prsnt_name_kingdom = 38
                    Case "M&B:  Native 1.011  (default)"
                        prsnt_name_kingdom = -1
                End Select
            End Get
        End Property

    End Structure ' _Presentations
End Class
End Namespace
