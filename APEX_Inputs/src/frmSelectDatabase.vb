''' <summary>
''' Lets the user pick one database or input table from a list and opens the matching editor form as
''' a modal dialog. Init must run before the form loads, because the Load handler reads the group
''' stored there to choose the title, prompt and list entries. cmdOK then maps the selected text
''' back to an editor by exact string match, so list entries and Case labels must be spelled alike.
''' Cancel only closes the form.
''' </summary>
Public Class frmSelectDatabase
    ''' <summary>
    ''' Group name set by Init; if it is neither "Databases" nor "ApexInputs", or Init was never
    ''' called and it is still Nothing, Load adds no entries and the list stays empty.
    ''' </summary>
    Dim strEditGrp As String

    Public Sub Init(ByVal strGroup As String)
        strEditGrp = strGroup
    End Sub

    Private Sub frmSelectDatabase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clearing first keeps entries from doubling if the form is loaded again.
        Me.lstDatabases.Items.Clear()
        If strEditGrp = "Databases" Then
            frmSelectDatabaseForm.Text = "Edit APEX Database"
            lblList.Text = "Choose Database to Edit"
            Me.lstDatabases.Items.Add("Crop")
            Me.lstDatabases.Items.Add("Fertilizer")
            Me.lstDatabases.Items.Add("Pesticide")
            Me.lstDatabases.Items.Add("Tillage")
            Me.lstDatabases.Items.Add("Operation Schedules")
            Me.lstDatabases.Items.Add("User Monthly Weather")
            Me.lstDatabases.Items.Add("User Monthly Wind")
            Me.lstDatabases.Items.Add("User Soil")

        ElseIf strEditGrp = "ApexInputs" Then
            frmSelectDatabaseForm.Text = "Edit APEX Inputs"
            lblList.Text = "Choose Input Table to Edit"
            Me.lstDatabases.Items.Add("APEX Control")
            Me.lstDatabases.Items.Add("APEX Site")
            Me.lstDatabases.Items.Add("APEX Subarea")
            Me.lstDatabases.Items.Add("APEX Herd")
            Me.lstDatabases.Items.Add("APEX Soils")
            Me.lstDatabases.Items.Add("APEX Print")
        End If

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' With no selection, SelectedItem is Nothing, no Case matches and OK does nothing. When an
        ' editor is chosen, ShowDialog blocks until that editor closes, and this form then stays
        ' open for another choice.
        Select Case lstDatabases.SelectedItem
            Case "Crop"
                ' Each choice builds a new editor instance and stores it in the shared variable,
                ' so the editor never reuses state left over from an earlier opening.
                frmCropEditForm = New frmCropEdit
                frmCropEditForm.ShowDialog()
            Case "Fertilizer"
                frmFertEditForm = New frmFertEdit
                frmFertEditForm.ShowDialog()
            Case "Pesticide"
                frmPestEditAltForm = New frmPestEditAlt
                frmPestEditAltForm.ShowDialog()
            Case "Tillage"
                frmTillEditForm = New frmTillEdit
                frmTillEditForm.ShowDialog()
            Case "Operation Schedules"
                frmOpscEditForm = New frmOpscEdit
                frmOpscEditForm.ShowDialog()
            Case "User Monthly Weather"
                frmWeatherEditForm = New frmWeatherEdit
                frmWeatherEditForm.ShowDialog()
            Case "User Monthly Wind"
                frmWindEditForm = New frmWindEdit
                frmWindEditForm.ShowDialog()
            Case "User Soil"
                frmUsrSoilEditForm = New frmUsrSoilEdit
                frmUsrSoilEditForm.ShowDialog()
            Case "APEX Control"
                frmContEditForm = New frmContEdit
                frmContEditForm.ShowDialog()
            Case "APEX Site"
                frmSiteEditForm = New frmSiteEdit
                frmSiteEditForm.ShowDialog()
            Case "APEX Subarea"
                frmSubAreaEditForm = New frmSubAreaEdit
                frmSubAreaEditForm.ShowDialog()
            Case "APEX Herd"
                frmHerdEditForm = New frmHerdEdit
                frmHerdEditForm.ShowDialog()
            Case "APEX Soils"
                frmSoilsEditForm = New frmSoilsEdit
                frmSoilsEditForm.ShowDialog()
            Case "APEX Print"
                frmPrntEditForm = New frmPrntEdit
                frmPrntEditForm.ShowDialog()
            Case "APEX Parm"
                frmParmEditForm = New frmParmEdit
                frmParmEditForm.ShowDialog()

        End Select
    End Sub
End Class
