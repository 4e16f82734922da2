' Supplies one integer per skill, chosen by the currently selected mod label, which is read from
' frmMain.modType each time a property is accessed. A nested structure inside the partial Tweak
' class has one read-only property per skill, and a BaseStats region adds two more for base stats.
' Every getter compares the label against the same thirteen strings. For each of them, the skill
' properties return 4 and the base-stat properties return 3. The structure keeps no state, so
' every instance gives the same answer, the result follows any change to the selected label at
' once, and no call order is required.
Namespace MB_test
Partial Public Class Tweak


    Partial Public Structure _Skills


        ''' <summary>
        ''' The getter reads the label again on every call, so a caller that keeps the result will
        ''' not see a later change of mod. For each of the thirteen labels listed below it returns 4
        ''' straight from the matching Case.
        ''' </summary>
        Public ReadOnly Property SpottingField As Integer
            Get
                ' Each Case compares the whole label, spacing included. A label that has one space
                ' instead of the two used here before a version or before "(default)" matches no
                ' Case and falls to Case Else.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 4
                    Case "M&B:  Native 1.011  (default)" : Return 4
                    ' Case Else holds no statement, so control leaves the Get without a Return.
                    ' Visual Basic then returns the Integer default, 0. Any label not listed
                    ' therefore reads as 0 here, not 4.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This property uses the same thirteen-label table and result as the spotting value. A new
        ''' mod label has to be added to this Select as well, or this property alone will give 0 for
        ''' it while its neighbours give 4.
        ''' </summary>
        Public ReadOnly Property SurgeryField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 4
                    Case "M&B:  Native 1.011  (default)" : Return 4
                    ' An unlisted label ends the getter without a Return, so the property returns
                    ' 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The labels and results repeat the properties above: 4 for each listed label and 0 for
        ''' any other. The tables are kept per property, so one skill can be changed for one mod
        ''' without affecting the rest.
        ''' </summary>
        Public ReadOnly Property TacticsField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 4
                    Case "M&B:  Native 1.011  (default)" : Return 4
                    ' An unlisted label gives 0 here as well, because the Get ends without a
                    ' Return.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The same label table applies, giving 4 for each listed label. For example, the "M&amp;B"
        ''' default label at the end of the list returns 4 just as the first Warband label does.
        ''' </summary>
        Public ReadOnly Property TrackingField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 4
                    Case "M&B:  Native 1.011  (default)" : Return 4
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The labels and results match the other skill properties, giving 4 for each listed label.
        ''' Because each case is a separate line, one mod's value can be changed here without
        ''' touching the others.
        ''' </summary>
        Public ReadOnly Property TradeField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 4
                    Case "M&B:  Native 1.011  (default)" : Return 4
                    ' A label not listed falls out of the Select and the property yields 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This property gives the same result as its neighbours: 4 for each of the thirteen labels
        ''' and 0 otherwise. Callers cannot tell from the value alone whether a mod is listed,
        ''' except by the 0.
        ''' </summary>
        Public ReadOnly Property TrainerField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 4
                    Case "M&B:  Native 1.011  (default)" : Return 4
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The value comes from the same thirteen-label lookup, returning 4 when the label matches
        ''' exactly.
        ''' </summary>
        Public ReadOnly Property WeaponMasterField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 4
                    Case "M&B:  Native 1.011  (default)" : Return 4
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This is the last skill property and uses the same table. Each of the thirteen labels
        ''' returns 4, and an unlisted label leaves the getter with the Integer default, 0.
        ''' </summary>
        Public ReadOnly Property WoundTreatmentField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 4
                    Case "M&B:  Native 1.011  (default)" : Return 4
                    Case Else
                End Select
            End Get
        End Property


#Region "BaseStats"

        ''' <summary>
        ''' The base-stat properties differ from the skill properties above. Each listed label
        ''' returns 3 here instead of 4, so a caller must pick the right group, or its value is off
        ''' by one.
        ''' </summary>
        Public ReadOnly Property AthleticsBaseStatField As Integer

            Get
                ' The same thirteen labels are checked, again matched exactly with spacing
                ' included, and each one returns 3.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3
                    Case "WARBAND:  Native 1.134" : Return 3
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 3
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3
                    Case "WARBAND:  Custom Commander 1.326" : Return 3
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 3
                    Case "M&B:  Native 1.011  (default)" : Return 3
                    ' With no statement under Case Else, an unlisted label returns 0 rather than
                    ' 3.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This property mirrors the athletics base stat: 3 for each listed label and 0 for any
        ''' label not in the list. Adding a mod means adding its label to both base-stat properties
        ''' as well as to every skill property above.
        ''' </summary>
        Public ReadOnly Property EngineerBaseStatField As Integer

            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3
                    Case "WARBAND:  Native 1.134" : Return 3
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 3
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3
                    Case "WARBAND:  Custom Commander 1.326" : Return 3
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 3
                    Case "M&B:  Native 1.011  (default)" : Return 3
                    ' An unlisted label leaves this getter without a Return, so it returns
                    ' Integer's default of 0.
                    Case Else
                End Select
            End Get
        End Property

#End Region
    End Structure

End Class
End Namespace
