' Moves the form's cell settings between the text file Setting\CellSetting.seia, the per-section
' range arrays, and pairs of controls on the form. Each section is one line of comma-separated
' fields, read two at a time as a combo box selection and a numeric value. The controls for each
' pair are found by name through a Hashtable of nested controls. Loading reads the lines in a
' fixed order into the arrays, runs the three ArrayToRange steps, then pushes the arrays into the
' controls. Writing pulls the controls back into the arrays, writes the lines in the same order
' and runs the ArrayToRange steps again, so reader and writer must agree on section order and pair
' counts.
Partial Public Class RangeSetForm
    Inherits System.Windows.Forms.Form

#Region "コントロール名をコレクションにまとめる関数"
    ''' <summary>
    ''' Fills Hash with every control under Container, keyed by Name, going depth first so a
    ''' control's children are stored before the control itself. Container itself is not added. A
    ''' later control with the same Name overwrites the earlier entry, so names must be unique
    ''' across the whole tree for lookups to hit the intended control.
    ''' </summary>
    Private Shared Sub AppendControlCollection( _
       ByVal Container As Control, ByVal Hash As Hashtable)

        Dim c As Control
        For Each c In Container.Controls

            'コントロールの子コントロールがある時、再帰呼び出し
            If 0 < c.Controls.Count Then
                AppendControlCollection(c, Hash)
            End If

            'コントロールをコレクションに追加
            Hash(c.Name) = c
        Next
    End Sub
#End Region

#Region "コントロールに設定をコピーする"
    ''' <summary>
    ''' Pushes RangeArray into ControlNum pairs of controls, taking fields two at a time: even index
    ''' to the combo box, odd index to the numeric control. RangeArray must hold at least ControlNum
    ''' * 2 fields, or indexing past its end throws.
    ''' </summary>
    Private Sub ComAndNumReClear(ByVal ControlNum As Integer, ByVal ControlName As String, ByVal TeiChuKou As String, ByVal RangeArray() As String)
        ' The control table is rebuilt on every call, so it also picks up controls created after
        ' the form was built.
        Dim hash As Hashtable = CreateControlCollection(Me)
        Dim ComSetName As String
        Dim NumSetName As String
        Dim k As Integer = 0
        For i As Integer = 1 To ControlNum
            ' Names are prefix + "Com"/"Num" + section + "_" + i. For example, section "Toku" with
            ' i = 2 gives the pair ending "ComToku_2" and "NumToku_2", fed from RangeArray(2) and
            ' RangeArray(3).
            ComSetName = TeiChuKou & "Com" & ControlName & "_" & i
            NumSetName = TeiChuKou & "Num" & ControlName & "_" & i
            ' Late-bound access through the Hashtable: if the built name has no matching control
            ' the lookup yields Nothing and the member access fails at run time.
            hash(ComSetName).SelectedItem = RangeArray(k)
            ' CInt throws on a field that is not numeric text, so a hand-edited or truncated
            ' settings line stops the load here.
            hash(NumSetName).Value = CInt(RangeArray(k + 1))
            ' k stays at 2 * (i - 1) at the top of each pass, matching the layout ComAndNumToArray
            ' writes.
            k += 2
        Next
    End Sub
#End Region

    ''' <summary>
    ''' Splits on commas only, without trimming, so "B, 2" keeps the leading space in "2". An empty
    ''' line gives one empty field. A Nothing input, which ReadLine returns at end of file, makes
    ''' Split throw.
    ''' </summary>
    Private Function ReadLineToArray(ByVal Read_Range As String) As String()
        Dim sp() As String = Read_Range.Split(","c)
        Return sp
    End Function

    Private Sub CellSetting_Load()
        ' When the file is missing, reading and ArrayToRange are skipped, and the controls below
        ' are filled from whatever the range arrays already hold.
        If System.IO.File.Exists(Application.StartupPath & "\Setting\CellSetting.seia") = True Then
            Using sr As New System.IO.StreamReader(Application.StartupPath & "\Setting\CellSetting.seia")

            ' Lines are consumed strictly in order, one per array, so the sequence here must match
            ' CellSetting_Write line for line. Clone returns Object and is converted back to the
            ' array type on assignment.
            Teig_KihonRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Teig_KouRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Teig_TokuRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Teig_KokuRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Teig_SanRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Teig_SeiRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Teig_OnRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Teig_ZuRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Teig_TaiRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Teig_ShokenRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Teig_NissJyugyoRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Teig_NissSyuteiRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Teig_NissKessekiRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Teig_NissSyussekiRange_Array = ReadLineToArray(sr.ReadLine).Clone


            ' This block reads 15 lines: unlike the first block it has Sya and Rika and no Sei.
            Chug_KihonRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Chug_KouRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Chug_TokuRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Chug_KokuRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Chug_SyaRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Chug_SanRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Chug_RikaRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Chug_OnRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Chug_ZuRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Chug_TaiRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Chug_ShokenRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Chug_NissJyugyoRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Chug_NissSyuteiRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Chug_NissKessekiRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Chug_NissSyussekiRange_Array = ReadLineToArray(sr.ReadLine).Clone


            ' This block reads 16 lines: the same set as the previous block plus Kate.
            Koug_KihonRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Koug_KouRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Koug_TokuRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Koug_KokuRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Koug_SyaRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Koug_SanRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Koug_RikaRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Koug_OnRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Koug_ZuRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Koug_KateRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Koug_TaiRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Koug_ShokenRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Koug_NissJyugyoRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Koug_NissSyuteiRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Koug_NissKessekiRange_Array = ReadLineToArray(sr.ReadLine).Clone
            Koug_NissSyussekiRange_Array = ReadLineToArray(sr.ReadLine).Clone
            End Using
            ' Runs after the Using block, so the file is already closed when the arrays are
            ' converted.
            Teig_ArrayToRange()
            Chug_ArrayToRange()
            Koug_ArrayToRange()
        End If

        ' The pair counts passed here must equal those in CellSetting_Write; a larger count than
        ' the saved line holds runs past the array end, a smaller one silently ignores the extra
        ' fields.
        ComAndNumReClear(6, "Kihon", Teig, Teig_KihonRange_Array)
        ComAndNumReClear(10, "Kou", Teig, Teig_KouRange_Array)
        ComAndNumReClear(3, "Toku", Teig, Teig_TokuRange_Array)
        ComAndNumReClear(5, "Koku", Teig, Teig_KokuRange_Array)
        ComAndNumReClear(4, "San", Teig, Teig_SanRange_Array)
        ComAndNumReClear(3, "Sei", Teig, Teig_SeiRange_Array)
        ComAndNumReClear(4, "On", Teig, Teig_OnRange_Array)
        ComAndNumReClear(4, "Zu", Teig, Teig_ZuRange_Array)
        ComAndNumReClear(3, "Tai", Teig, Teig_TaiRange_Array)
        ComAndNumReClear(3, "Shoken", Teig, Teig_ShokenRange_Array)
        ComAndNumReClear(13, "JyuN", Teig, Teig_NissJyugyoRange_Array)
        ComAndNumReClear(13, "SyuTei", Teig, Teig_NissSyuteiRange_Array)
        ComAndNumReClear(13, "KesN", Teig, Teig_NissKessekiRange_Array)
        ComAndNumReClear(13, "Syusseki", Teig, Teig_NissSyussekiRange_Array)


        ComAndNumReClear(6, "Kihon", Chug, Chug_KihonRange_Array)
        ComAndNumReClear(10, "Kou", Chug, Chug_KouRange_Array)
        ComAndNumReClear(4, "Toku", Chug, Chug_TokuRange_Array)
        ComAndNumReClear(5, "Koku", Chug, Chug_KokuRange_Array)
        ComAndNumReClear(4, "Sya", Chug, Chug_SyaRange_Array)
        ComAndNumReClear(4, "San", Chug, Chug_SanRange_Array)
        ComAndNumReClear(4, "Rika", Chug, Chug_RikaRange_Array)
        ComAndNumReClear(4, "On", Chug, Chug_OnRange_Array)
        ComAndNumReClear(4, "Zu", Chug, Chug_ZuRange_Array)
        ComAndNumReClear(4, "Tai", Chug, Chug_TaiRange_Array)
        ComAndNumReClear(4, "Shoken", Chug, Chug_ShokenRange_Array)
        ComAndNumReClear(13, "JyuN", Chug, Chug_NissJyugyoRange_Array)
        ComAndNumReClear(13, "SyuTei", Chug, Chug_NissSyuteiRange_Array)
        ComAndNumReClear(13, "KesN", Chug, Chug_NissKessekiRange_Array)
        ComAndNumReClear(13, "Syusseki", Chug, Chug_NissSyussekiRange_Array)


        ComAndNumReClear(6, "Kihon", Koug, Koug_KihonRange_Array)
        ComAndNumReClear(10, "Kou", Koug, Koug_KouRange_Array)
        ComAndNumReClear(4, "Toku", Koug, Koug_TokuRange_Array)
        ComAndNumReClear(5, "Koku", Koug, Koug_KokuRange_Array)
        ComAndNumReClear(4, "Sya", Koug, Koug_SyaRange_Array)
        ComAndNumReClear(4, "San", Koug, Koug_SanRange_Array)
        ComAndNumReClear(4, "Rika", Koug, Koug_RikaRange_Array)
        ComAndNumReClear(4, "On", Koug, Koug_OnRange_Array)
        ComAndNumReClear(4, "Zu", Koug, Koug_ZuRange_Array)
        ComAndNumReClear(4, "Kate", Koug, Koug_KateRange_Array)
        ComAndNumReClear(4, "Tai", Koug, Koug_TaiRange_Array)
        ComAndNumReClear(4, "Shoken", Koug, Koug_ShokenRange_Array)
        ComAndNumReClear(13, "JyuN", Koug, Koug_NissJyugyoRange_Array)
        ComAndNumReClear(13, "SyuTei", Koug, Koug_NissSyuteiRange_Array)
        ComAndNumReClear(13, "KesN", Koug, Koug_NissKessekiRange_Array)
        ComAndNumReClear(13, "Syusseki", Koug, Koug_NissSyussekiRange_Array)

        Cursor = Cursors.WaitCursor
        Cursor = Cursors.Default

    End Sub

#Region "コントロールの設定をファイルに書き出す"
    ''' <summary>
    ''' The reverse of ComAndNumReClear: reads the ControlNum pairs back into RangeArray and writes
    ''' them as one comma-separated line, column then row, e.g. "B,2,G,2,I,2,L,2,Q,2,S,2".
    ''' </summary>
    Private Sub ComAndNumToArray(ByVal ControlNum As Integer, ByVal ControlName As String, ByVal TeiChuKou As String, ByRef RangeArray() As String, ByVal sw As System.IO.StreamWriter)
        Dim hash As Hashtable = CreateControlCollection(Me)
        ' ReDim discards the previous contents and sizes the array to exactly ControlNum * 2
        ' fields (indexes 0 to 2n-1). Because RangeArray is ByRef, the caller's field now refers
        ' to this new array.
        ReDim RangeArray(ControlNum * 2 - 1)
        For i As Integer = 1 To ControlNum
            ' Pair i fills indexes 2i-2 and 2i-1; for example, i = 3 writes indexes 4 and 5. With
            ' nothing selected in the combo box the field is Nothing, which String.Join writes as
            ' an empty field.
            RangeArray(i * 2 - 2) = hash(TeiChuKou & "Com" & ControlName & "_" & i).SelectedItem
            RangeArray(i * 2 - 1) = CStr(hash(TeiChuKou & "Num" & ControlName & "_" & i).Value)
        Next
        ' One WriteLine per call, so each ComAndNumToArray call adds exactly one line to the file.
        sw.WriteLine(String.Join(",", RangeArray))
    End Sub
#End Region

    ''' <summary>
    ''' Takes every pair on the three tabs into the range arrays, writes Setting\CellSetting.seia in
    ''' the 45-line order that CellSetting_Load and CellSetting_Loads read, and rebuilds the joined
    ''' addresses so the next save uses the new cells.
    ''' </summary>
    Private Sub CellSetting_Write()
        ' CreateDirectory does nothing if the folder already exists, so the writer below does not
        ' fail on a first save.
        System.IO.Directory.CreateDirectory(Application.StartupPath & "\Setting")
        ' This StreamWriter constructor overwrites any existing file rather than appending, so the
        ' file holds only this save's 45 lines.
        Using sw As New System.IO.StreamWriter(Application.StartupPath & "\Setting\CellSetting.seia")
            ' The call order here fixes the line order of the file and must stay in step with the
            ' reads in CellSetting_Load.
            ComAndNumToArray(6, "Kihon", Teig, Teig_KihonRange_Array, sw)
            ComAndNumToArray(10, "Kou", Teig, Teig_KouRange_Array, sw)
            ComAndNumToArray(3, "Toku", Teig, Teig_TokuRange_Array, sw)
            ComAndNumToArray(5, "Koku", Teig, Teig_KokuRange_Array, sw)
            ComAndNumToArray(4, "San", Teig, Teig_SanRange_Array, sw)
            ComAndNumToArray(3, "Sei", Teig, Teig_SeiRange_Array, sw)
            ComAndNumToArray(4, "On", Teig, Teig_OnRange_Array, sw)
            ComAndNumToArray(4, "Zu", Teig, Teig_ZuRange_Array, sw)
            ComAndNumToArray(3, "Tai", Teig, Teig_TaiRange_Array, sw)
            ComAndNumToArray(3, "Shoken", Teig, Teig_ShokenRange_Array, sw)
            ComAndNumToArray(13, "JyuN", Teig, Teig_NissJyugyoRange_Array, sw)
            ComAndNumToArray(13, "SyuTei", Teig, Teig_NissSyuteiRange_Array, sw)
            ComAndNumToArray(13, "KesN", Teig, Teig_NissKessekiRange_Array, sw)
            ComAndNumToArray(13, "Syusseki", Teig, Teig_NissSyussekiRange_Array, sw)

            ComAndNumToArray(6, "Kihon", Chug, Chug_KihonRange_Array, sw)
            ComAndNumToArray(10, "Kou", Chug, Chug_KouRange_Array, sw)
            ComAndNumToArray(4, "Toku", Chug, Chug_TokuRange_Array, sw)
            ComAndNumToArray(5, "Koku", Chug, Chug_KokuRange_Array, sw)
            ComAndNumToArray(4, "Sya", Chug, Chug_SyaRange_Array, sw)
            ComAndNumToArray(4, "San", Chug, Chug_SanRange_Array, sw)
            ComAndNumToArray(4, "Rika", Chug, Chug_RikaRange_Array, sw)
            ComAndNumToArray(4, "On", Chug, Chug_OnRange_Array, sw)
            ComAndNumToArray(4, "Zu", Chug, Chug_ZuRange_Array, sw)
            ComAndNumToArray(4, "Tai", Chug, Chug_TaiRange_Array, sw)
            ComAndNumToArray(4, "Shoken", Chug, Chug_ShokenRange_Array, sw)
            ComAndNumToArray(13, "JyuN", Chug, Chug_NissJyugyoRange_Array, sw)
            ComAndNumToArray(13, "SyuTei", Chug, Chug_NissSyuteiRange_Array, sw)
            ComAndNumToArray(13, "KesN", Chug, Chug_NissKessekiRange_Array, sw)
            ComAndNumToArray(13, "Syusseki", Chug, Chug_NissSyussekiRange_Array, sw)

            ComAndNumToArray(6, "Kihon", Koug, Koug_KihonRange_Array, sw)
            ComAndNumToArray(10, "Kou", Koug, Koug_KouRange_Array, sw)
            ComAndNumToArray(4, "Toku", Koug, Koug_TokuRange_Array, sw)
            ComAndNumToArray(5, "Koku", Koug, Koug_KokuRange_Array, sw)
            ComAndNumToArray(4, "Sya", Koug, Koug_SyaRange_Array, sw)
            ComAndNumToArray(4, "San", Koug, Koug_SanRange_Array, sw)
            ComAndNumToArray(4, "Rika", Koug, Koug_RikaRange_Array, sw)
            ComAndNumToArray(4, "On", Koug, Koug_OnRange_Array, sw)
            ComAndNumToArray(4, "Zu", Koug, Koug_ZuRange_Array, sw)
            ComAndNumToArray(4, "Kate", Koug, Koug_KateRange_Array, sw)
            ComAndNumToArray(4, "Tai", Koug, Koug_TaiRange_Array, sw)
            ComAndNumToArray(4, "Shoken", Koug, Koug_ShokenRange_Array, sw)
            ComAndNumToArray(13, "JyuN", Koug, Koug_NissJyugyoRange_Array, sw)
            ComAndNumToArray(13, "SyuTei", Koug, Koug_NissSyuteiRange_Array, sw)
            ComAndNumToArray(13, "KesN", Koug, Koug_NissKessekiRange_Array, sw)
            ComAndNumToArray(13, "Syusseki", Koug, Koug_NissSyussekiRange_Array, sw)
        End Using
        ' Runs after the writer is disposed, so the file is flushed and closed before the arrays
        ' are converted.
        Teig_ArrayToRange()
        Chug_ArrayToRange()
        Koug_ArrayToRange()
    End Sub

End Class
