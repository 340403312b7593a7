''' <summary>
''' Lets the user pick one entry from a supplied list and writes a value taken from it into a
''' control or field on one of the other edit forms. The caller first passes the entries, a
''' parameter key and a label text to init. Showing the form then fills the list box from those
''' entries in the Load handler. On OK, the parameter key decides both which part of the selected
''' entry is used and where it is written. Most keys expect entries shaped as "number:description"
''' and keep only the number. Cancel closes the form without writing anything.
''' </summary>
Public Class frmPickList
    ''' <summary>
    ''' Entries to display. Assignment keeps a reference to the caller's ArrayList, and only the
    ''' Load handler reads it.
    ''' </summary>
    Dim strArray As System.Collections.ArrayList
    ''' <summary>
    ''' Key that chooses the destination in cmdOK_Click. A value that matches no Case writes
    ''' nothing, but the form still closes.
    ''' </summary>
    Dim strParam As String
    ''' <summary>
    ''' Must be called before the form is shown, because the Load handler reads strArray, which is
    ''' Nothing until this runs and would throw.
    ''' </summary>
    Public Sub init(ByVal strList As System.Collections.ArrayList, ByVal strCurrParam As String, ByVal strLabel As String)
        strArray = strList
        strParam = strCurrParam
        lblLabel.Text = strLabel
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' With no selection the form stays open, so the user can still choose an entry or cancel.
        If lstItems.SelectedItem Is Nothing Then Exit Sub
        Select Case strParam
            Case "IOPS"
                Dim iIOPS As Integer
                ' Takes the text before the first colon and converts it with Val, which reads only
                ' the leading number. For example, "12: Spring wheat" gives 12. An entry without a
                ' colon makes InStr return 0, so Left receives length -1 and raises an
                ' ArgumentException. The same applies to every case below that uses this pattern.
                iIOPS = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmSubAreaEditForm.txtIOPS.Text = iIOPS
                ' The text after the colon is shown in brackets beside the number, with any
                ' leading space kept. For example, "12: Spring wheat" shows "( Spring wheat)".
                frmSubAreaEditForm.lblIOPS.Text = "(" + Mid(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") + 1) + ")"
            Case "IOW"
                Dim iIOW As Integer
                iIOW = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmSubAreaEditForm.txtIOW.Text = iIOW
            Case "II"
                Dim iII As Integer
                ' Unlike the other numeric keys, this one reads the number after the colon, so
                ' "Dry:3" gives 3. With no colon, Mid starts at position 1 and Val parses the
                ' whole entry.
                iII = Val(Mid(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") + 1))
                frmSubAreaEditForm.txtII.Text = iII
            Case "IWTH"
                Dim iIWTH As Integer
                iIWTH = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmSubAreaEditForm.txtIWTH.Text = iIWTH
            Case "LUNS"
                Dim iLUNS As Integer
                iLUNS = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmSubAreaEditForm.txtLUNS.Text = iLUNS
            Case "IDF1"
                Dim iIDF1 As Integer
                iIDF1 = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmSubAreaEditForm.txtIDF1.Text = iIDF1
            Case "IDF2"
                Dim iIDF2 As Integer
                iIDF2 = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmSubAreaEditForm.txtIDF2.Text = iIDF2
            Case "IDF3"
                Dim iIDF3 As Integer
                iIDF3 = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmSubAreaEditForm.txtIDF3.Text = iIDF3
            Case "IDF4"
                Dim iIDF4 As Integer
                iIDF4 = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmSubAreaEditForm.txtIDF4.Text = iIDF4
            Case "IDF5"
                Dim iIDF5 As Integer
                iIDF5 = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmSubAreaEditForm.txtIDF5.Text = iIDF5
            Case "IDF6"
                Dim iIDF6 As Integer
                iIDF6 = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmSubAreaEditForm.txtIDF6.Text = iIDF6
            Case "IDMU"
                Dim iIDMU As Integer
                iIDMU = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmHerdEditForm.txtIDMU.Text = iIDMU
            Case "MgtOp"
                ' The whole entry text is stored unparsed in a form field rather than in a
                ' textbox.
                frmOpscEditForm.strCurrOp = lstItems.SelectedItem
            Case "LUN"
                Dim iLUN As Integer
                iLUN = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmOpscEditForm.txtLUN.Text = iLUN
            Case "IAUI"
                Dim iIAUI As Integer
                iIAUI = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmOpscEditForm.txtIAUI.Text = iIAUI
            Case "IAUF"
                Dim iIAUF As Integer
                iIAUF = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmOpscEditForm.txtIAUF.Text = iIAUF
            Case "IAMF"
                Dim iIAMF As Integer
                iIAMF = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmOpscEditForm.txtIAMF.Text = iIAMF
            Case "ISPF"
                Dim iISPF As Integer
                iISPF = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmOpscEditForm.txtISPF.Text = iISPF
            Case "ILQF"
                Dim iILQF As Integer
                iILQF = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmOpscEditForm.txtILQF.Text = iILQF
            Case "IAUL"
                Dim iIAUL As Integer
                iIAUL = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmOpscEditForm.txtIAUL.Text = iIAUL
            Case "JX4"
                Dim iJX4 As Integer
                iJX4 = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmOpscEditForm.txtJX4.Text = iJX4
            Case "JX5"
                Dim iJX5 As Integer
                iJX5 = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmOpscEditForm.txtJX5.Text = iJX5
            Case "JX6"
                Dim iJX6 As Integer
                iJX6 = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmOpscEditForm.txtJX6.Text = iJX6
            Case "JX7"
                Dim iJX7 As Integer
                iJX7 = Val(Microsoft.VisualBasic.Left(lstItems.SelectedItem, InStr(lstItems.SelectedItem, ":") - 1))
                frmOpscEditForm.txtJX7.Text = iJX7
            Case "OPS_NAME"
                Dim strOpsVal As String
                ' Copies the full entry text unchanged, colon and all.
                strOpsVal = CStr(lstItems.SelectedItem)
                frmCropEditForm.txtOPS_NAME.Text = strOpsVal
        End Select

        ' Reached for every key, including unmatched ones, so the form closes after any OK click
        ' that has a selection.
        Me.Close()
    End Sub

    Private Sub frmPickList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        ' Adds the entries in list order. An empty list leaves the box empty, so OK can only exit
        ' early and Cancel is the only way to close.
        For i = 0 To strArray.Count - 1
            lstItems.Items.Add(strArray(i))
        Next
    End Sub
End Class
