' Reads the battle map size for each of eight terrain types out of stored tweak values and shows
' it as a decimal number in that tweak's control. MasterMapSizeTweaks stores the special-data
' table in _specialData before any terrain is processed, because ProcessMapSizeTweaks reads it.
' For each terrain, a start position looked up by name in that table marks a five-character hex
' field inside the tweak's original value. That field is parsed and passed to
' DatabaseTest.UpdateTweakControl.
Namespace TweakMB
''' <summary>
''' Map size tweaks
''' </summary>
''' <remarks></remarks>
Public Class MapSizeTweaks
    ''' <summary>
    ''' Holds the table of start positions keyed by name, set on each MasterMapSizeTweaks call.
    ''' </summary>
    Private _specialData As TweakLibrarySpecial

    Public Sub MasterMapSizeTweaks(ByVal tweakData As TweakLibrary, ByVal specialData As TweakLibrarySpecial)
        Dim singleTweak As SingleTweak

        _specialData = specialData

        ProcessMapSizeTweaks("BattleMapSize_Desert", "BattleMapSize_DesertStartPos")
        ProcessMapSizeTweaks("BattleMapSize_DesertForest", "BattleMapSize_DesertForestStartPos")
        ProcessMapSizeTweaks("BattleMapSize_Plain", "BattleMapSize_PlainStartPos")
        ProcessMapSizeTweaks("BattleMapSize_PlainForest", "BattleMapSize_PlainForestStartPos")
        ProcessMapSizeTweaks("BattleMapSize_Snow", "BattleMapSize_SnowStartPos")
        ProcessMapSizeTweaks("BattleMapSize_SnowForest", "BattleMapSize_SnowForestStartPos")
        ProcessMapSizeTweaks("BattleMapSize_Steppe", "BattleMapSize_SteppeStartPos")
        ProcessMapSizeTweaks("BattleMapSize_SteppeForest", "BattleMapSize_SteppeForestStartPos")



    End Sub

    ''' <summary>
    ''' Process the map size tweak information
    ''' </summary>
    ''' <param name="tweakName">The name of the tweak</param>
    ''' <param name="startPosName">The start location for getting a map subset value</param>
    ''' <remarks></remarks>
    Private Sub ProcessMapSizeTweaks(ByVal tweakName As String, ByVal startPosName As String)
        Dim singleTweak As SingleTweak
        Dim dataRow As DataRow
        Dim hexValue As String
        Dim decimalValue As Integer
        Dim startPos As Integer


        singleTweak = DatabaseTest.FindTweakByName(tweakName)
        If (singleTweak IsNot Nothing) Then
            ' A tweak with no stored value is skipped, and its control is left as it was.
            If singleTweak.OriginalValue <> "" Then
                dataRow = _specialData.SpecialTable.Rows.Find(startPosName)
                If (dataRow IsNot Nothing) Then
                    ' The start position is a character offset into OriginalValue, so the value
                    ' must hold at least startPos + 5 characters or Substring throws.
                    startPos = CInt(dataRow(_specialData.SpecialValueColumn))
                    hexValue = singleTweak.OriginalValue.Substring(startPos, 5)
                    ' For example, with startPos 2 and OriginalValue "ab001f4cd", the slice
                    ' "001f4" becomes 500.
                    decimalValue = ConvertHexToDecimal(hexValue)
                    DatabaseTest.UpdateTweakControl(singleTweak, CStr(decimalValue))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Convert Hex to decimal
    ''' </summary>
    ''' <param name="hexValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHexToDecimal(ByVal hexValue As String) As Integer
        Dim decimalValue As Integer

        Try
            ' A field that is not valid hex gives -1, which is then shown in the control like any
            ' other number.
            decimalValue = Convert.ToInt32(hexValue, 16)
            Return decimalValue
        Catch ex As Exception
            Return -1
        End Try
    End Function
End Class
End Namespace
