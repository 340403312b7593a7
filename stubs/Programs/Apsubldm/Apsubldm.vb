' Stand-in for APSUBLDM.EXE, the outside program that puts the subareas of one outlet into routing order
' (frmWriteDefaults.WriteSubArea copies it to <project>\Temp and WriteApsubldmInput runs it there).
' Input APSUBLDM.DAT in the working folder: line 1 the outlet subbasin id; then one line per subbasin
' "<subbasin> <downstream subbasin (0 at the outlet)> <area> <CHL> <RCHL>", separated by spaces.
' Output SUB_<outlet>.SUB in the same folder, read by ReadSubAreaFile: one line per subarea in routing order
' (every subarea after all the subareas that drain into it), "<order> <subbasin> <hru> <signed area> <chl> <rchl>",
' order 1..n, hru 1, area negative where the subarea takes in flow routed from subareas listed before it.
' Exit code 0 when done; 1 with a message when the input is missing, 2 when a line can't be read.
Imports System.Globalization

Module Apsubldm

    Private ReadOnly inv As CultureInfo = CultureInfo.InvariantCulture
    Private ReadOnly htDown As New Dictionary(Of Integer, Integer)
    Private ReadOnly htLine As New Dictionary(Of Integer, String())
    Private ReadOnly htUp As New Dictionary(Of Integer, List(Of Integer))
    Private ReadOnly lstOrder As New List(Of Integer)

    Function Main() As Integer
        Const strInput As String = "APSUBLDM.DAT"
        If Not File.Exists(strInput) Then
            Console.Error.WriteLine("APSUBLDM: input file " & strInput & " not found in " & Directory.GetCurrentDirectory())
            Return 1
        End If

        Dim strLines() As String = File.ReadAllLines(strInput)
        Dim iOutlet As Integer
        If strLines.Length = 0 OrElse Not Integer.TryParse(strLines(0).Trim(), iOutlet) Then
            Console.Error.WriteLine("APSUBLDM: line 1 of " & strInput & " must hold the outlet subbasin id")
            Return 2
        End If

        Dim dblValue As Double
        For i As Integer = 1 To strLines.Length - 1
            If strLines(i).Trim() = "" Then Continue For
            Dim f() As String = strLines(i).Split(New Char() {" "c, Chr(9)}, StringSplitOptions.RemoveEmptyEntries)
            Dim iSub, iDown As Integer
            If f.Length < 5 OrElse Not Integer.TryParse(f(0), iSub) OrElse Not Integer.TryParse(f(1), iDown) _
                OrElse Not Double.TryParse(f(2), NumberStyles.Float, inv, dblValue) _
                OrElse Not Double.TryParse(f(3), NumberStyles.Float, inv, dblValue) _
                OrElse Not Double.TryParse(f(4), NumberStyles.Float, inv, dblValue) Then
                Console.Error.WriteLine("APSUBLDM: line " & (i + 1) & " of " & strInput & " is not ""<subbasin> <downstream> <area> <CHL> <RCHL>"": " & strLines(i))
                Return 2
            End If
            htDown(iSub) = iDown
            htLine(iSub) = f
        Next
        If htLine.Count = 0 Then
            Console.Error.WriteLine("APSUBLDM: " & strInput & " lists no subbasins")
            Return 2
        End If

        ' A subbasin whose downstream subbasin is 0 or not listed drains out of this set: it ends a routing tree.
        For Each iSub As Integer In htDown.Keys
            If htLine.ContainsKey(htDown(iSub)) AndAlso htDown(iSub) <> iSub Then
                If Not htUp.ContainsKey(htDown(iSub)) Then htUp(htDown(iSub)) = New List(Of Integer)
                htUp(htDown(iSub)).Add(iSub)
            End If
        Next
        For Each iSub As Integer In htDown.Keys.OrderBy(Function(k) k)
            If Not htLine.ContainsKey(htDown(iSub)) OrElse htDown(iSub) = iSub Then AddInOrder(iSub)
        Next

        Using sw As New StreamWriter("SUB_" & iOutlet & ".SUB")
            For i As Integer = 0 To lstOrder.Count - 1
                Dim f() As String = htLine(lstOrder(i))
                Dim dblArea As Double = Math.Abs(Double.Parse(f(2), NumberStyles.Float, inv))
                If htUp.ContainsKey(lstOrder(i)) Then dblArea = -dblArea
                sw.WriteLine((i + 1) & " " & lstOrder(i) & " 1 " & dblArea.ToString(inv) & " " & _
                    Double.Parse(f(3), NumberStyles.Float, inv).ToString(inv) & " " & Double.Parse(f(4), NumberStyles.Float, inv).ToString(inv))
            Next
        End Using
        Console.WriteLine("APSUBLDM: " & lstOrder.Count & " subareas of outlet " & iOutlet & " written to SUB_" & iOutlet & ".SUB")
        Return 0
    End Function

    ' Upstream subareas first, then the subarea they drain into; of the upstream subareas, those that take in flow
    ' themselves come first, lowest subbasin id first.
    Private Sub AddInOrder(ByVal iSub As Integer)
        If lstOrder.Contains(iSub) Then Exit Sub
        If htUp.ContainsKey(iSub) Then
            For Each iUp As Integer In htUp(iSub).OrderBy(Function(k) If(htUp.ContainsKey(k), 0, 1)).ThenBy(Function(k) k)
                AddInOrder(iUp)
            Next
        End If
        lstOrder.Add(iSub)
    End Sub

End Module
