' Shows the coordinate system of the DEM raster layer held by the form that opened this dialog,
' and lets the user confirm the DEM's horizontal and vertical units. init records the application
' and the calling form's name. The Load handler then reads the layer's cell size and XY unit
' factor, fills the info list through setSpatialReference and SpatialRefInfo, and preselects both
' unit combos. Choosing an XY unit converts the cell size to meters and computes a cell area;
' choosing a Z unit stores a meters-per-unit factor in the shared dictionary. OK and Cancel both
' hide the dialog and show the calling form again, but OK does so only once both units are chosen.
Option Strict Off
Option Explicit On

Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.DataSourcesRaster
Imports ESRI.ArcGIS.esriSystem
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Framework
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmMapInfo
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Default instance returned by DefInstance; the constructor also claims it when the form is
    ''' created through DefInstance or as the start-up form.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As frmMapInfo
    ''' <summary>
    ''' True only while DefInstance is constructing a new form, so the constructor knows to register
    ''' that form as the default instance.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    Private m_pApp As IApplication
    Private m_pSR As ISpatialReference
    Private m_pPCS As IProjectedCoordinateSystem
    Private m_pGCS As IGeographicCoordinateSystem
    ''' <summary>
    ''' Raster cell size in the DEM's own map units, read on Load; it is multiplied by m_dblXYUnit
    ''' to get meters.
    ''' </summary>
    Private m_dblCellsize As Double
    ''' <summary>
    ''' Meters per horizontal map unit; 0 means the layer's unit is undefined, which setXYunitCombo
    ''' records in bUndefined.
    ''' </summary>
    Private m_dblXYUnit As Double
    ''' <summary>
    ''' Meters per elevation unit chosen in cboZUnit; the same value is also written to the shared
    ''' dictionary.
    ''' </summary>
    Private m_dblZUnit As Double
    ''' <summary>
    ''' Cell area in hectares: the square of the cell size in meters, divided by 10000.
    ''' </summary>
    Private m_dblCellArea As Double
    ''' <summary>
    ''' Set by setXYunitCombo and then overwritten by setZunitCombo. While it is False, the next XY
    ''' text change disables the XY combo, which keeps the detected unit fixed.
    ''' </summary>
    Dim bUndefined As Boolean
    Private IsMapInfoDirty As Boolean
    ''' <summary>
    ''' Name of the form that opened this dialog; "frmMain" selects frmMainForm, and any other value
    ''' selects frmMainSwatApexForm.
    ''' </summary>
    Dim strCallingForm As String

    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' EntryPoint is Nothing when the assembly has no entry point; the exception that
                ' follows is swallowed, and the form simply does not become the default instance.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Load is wired here rather than with Handles, so frmMapInfo_Load runs on the first show
        ' of every instance.
        AddHandler Me.Load, AddressOf frmMapInfo_Load
    End Sub

    Public Shared Property DefInstance() As frmMapInfo
        Get
            ' A disposed default instance is replaced, so a closed dialog can be opened again
            ' through DefInstance.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmMapInfo()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmMapInfo)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    ''' <summary>
    ''' Must be called before the form loads, because frmMapInfo_Load reads strCallingForm to choose
    ''' which DEM layer to inspect.
    ''' </summary>
    Public Sub init(ByRef pApp As IApplication, ByVal strForm As String)
        m_pApp = pApp
        strCallingForm = strForm
    End Sub

    Private Sub CmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Me.Hide()
        ' Cancel only hides this dialog and returns to the calling form; unlike OK, it never sets
        ' IsMapInfoDirty.
        If strCallingForm = "frmMain" Then
            frmMainForm.Show()
        Else
            frmMainSwatApexForm.Show()
        End If
    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
        Dim blnNeedRefresh As Boolean

        ' Any runtime error is passed to ErrHandler together with this routine's name.
        On Error GoTo L0
        ' Blocks when either unit is empty. Both must be chosen for OK to proceed.
        If cboXYUnit.Text = "" Or cboZUnit.Text = "" Then
            MsgBox("Select Units.", MsgBoxStyle.Exclamation, "ArcAPEX")
            Exit Sub
        End If

        Me.Hide()
        If strCallingForm = "frmMain" Then
            frmMainForm.Show()
        Else
            frmMainSwatApexForm.Show()
        End If

        ' Records that the user confirmed the units; it is set only on this path, after the
        ' calling form is shown again.
        IsMapInfoDirty = True

        Exit Sub

L0:
        ErrHandler(Err.Number, Err.Description, "Property", "cmdOk_Click", gxerl)
        Exit Sub
    End Sub

    Private Sub setSpatialReference()
        Dim pMxDoc As IMxDocument
        Dim pActiveView As IActiveView
        Dim pLayer As ILayer
        Dim pEnv As ESRI.ArcGIS.Geometry.IEnvelope
        Dim pMap As IMap

        On Error GoTo L0
        pMxDoc = m_pApp.Document
        pMap = pMxDoc.FocusMap
        pActiveView = pMxDoc.ActiveView
        pActiveView.Refresh()

        ' Both the spatial reference and the area of interest come from the calling form's
        ' SourceDemRasterLayer.
        If strCallingForm = "frmMain" Then
            m_pSR = lyr_SpatRef(frmMainForm.SourceDemRasterLayer)
            pEnv = frmMainForm.SourceDemRasterLayer.AreaOfInterest
        Else
            m_pSR = lyr_SpatRef(frmMainSwatApexForm.SourceDemRasterLayer)
            pEnv = frmMainSwatApexForm.SourceDemRasterLayer.AreaOfInterest
        End If
        ' When no spatial reference is found, the list is left as it was and nothing here is
        ' stored.
        If m_pSR Is Nothing Then
            MsgBox("Projection needs to be defined", MsgBoxStyle.Exclamation, "ArcAPEX")
            Exit Sub
        End If
        ' Only a projected system goes on to the info list: its XY domain is reset to the DEM's
        ' area of interest, and its projected and geographic parts are kept in fields. Geographic
        ' and unknown systems stop with a message and leave the list unfilled.
        If TypeOf m_pSR Is ESRI.ArcGIS.Geometry.IProjectedCoordinateSystem Then
            m_pSR.SetDomain(pEnv.XMin, pEnv.XMax, pEnv.YMin, pEnv.YMax) ' envelope of data extent
            m_pPCS = m_pSR
            m_pGCS = m_pPCS.GeographicCoordinateSystem
        ElseIf TypeOf m_pSR Is ESRI.ArcGIS.Geometry.IGeographicCoordinateSystem Then
            MsgBox("Projection is not defined", MsgBoxStyle.Exclamation, "ArcAPEX")
            Exit Sub
        ElseIf TypeOf m_pSR Is ESRI.ArcGIS.Geometry.IUnknownCoordinateSystem Then
            MsgBox("Unknown coordinate system: Projection is not defined", MsgBoxStyle.Exclamation, "ArcAPEX")
            Exit Sub
        End If

        ' Clearing first is needed because SpatialRefInfo only appends lines.
        Me.lstGetInfoList.Items.Clear()
        SpatialRefInfo(m_pSR)

        pMxDoc = Nothing
        pMap = Nothing
        Exit Sub
L0:
        ' The error is reported with its number, but frmMapInfo_Load still goes on to set both
        ' unit combos afterwards.
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error Number: " & Err.Number)
        Exit Sub
    End Sub

    Private Sub cboXYUnit_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboXYUnit.TextChanged
        ' Locks the XY combo once a unit was detected from the layer; when the unit is undefined,
        ' the combo stays editable.
        If bUndefined = False Then
            cboXYUnit.Enabled = False
        ElseIf bUndefined = True Then
            bUndefined = True
        End If

        Dim dblXYzUnit As Double
        Dim i As Double

        ' Each index maps to meters per unit, following the order of the items in cboXYUnit;
        ' indexes 5 and 6 share one degree factor.
        If cboXYUnit.SelectedIndex = 0 Then 'meters
            dblXYzUnit = 1.0#
        ElseIf cboXYUnit.SelectedIndex = 1 Then  'feet
            dblXYzUnit = 0.3048
        ElseIf cboXYUnit.SelectedIndex = 2 Then 'yards 
            dblXYzUnit = 0.9144 'conversion to meter
        ElseIf cboXYUnit.SelectedIndex = 3 Then 'kilometer
            dblXYzUnit = 1000.0#
        ElseIf cboXYUnit.SelectedIndex = 4 Then 'miles
            dblXYzUnit = 1609.344 '"miles"  in meters conversion
        ElseIf cboXYUnit.SelectedIndex = 5 Then 'degrees; originally in decimal degree; turned to m x 111194.874.
            dblXYzUnit = 111194.874
        ElseIf cboXYUnit.SelectedIndex = 6 Then 'degrees; originally in degree-minutes-seconds; turned to m x 111194.874.
            dblXYzUnit = 111194.874
        Else
            ' With no selection (index -1) or an index past 6, the stored factor and both text
            ' boxes are left unchanged.
            Exit Sub
        End If

        m_dblXYUnit = dblXYzUnit
        ' Example: a cell of 30 in feet (factor 0.3048) shows 9.144 here.
        txtCellsize.Text = m_dblCellsize * m_dblXYUnit

        'calculate areacode for areafromsize
        m_dblCellArea = ((m_dblCellsize * m_dblXYUnit) ^ 2) / 10000
        ' Continuing the example, 9.144 squared is 83.612736 square meters, so 0.0083612736 is
        ' shown as the area.
        txtCellArea.Text = m_dblCellArea
    End Sub

    Private Sub cboXYUnit_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboXYUnit.SelectedIndexChanged
        On Error GoTo L0
        ' Sends a selection through the same calculation as a text change; that calculation reads
        ' SelectedIndex, not the text.
        cboXYUnit_TextChanged(cboXYUnit, New System.EventArgs())
        Exit Sub
L0:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error Number: " & Err.Number)
        Exit Sub
    End Sub

    Private Sub cboZUnit_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboZUnit.SelectedIndexChanged
        On Error GoTo L0
        ' Same routing for Z: the factor is derived from SelectedIndex by cboZUnit_TextChanged.
        cboZUnit_TextChanged(cboZUnit, New System.EventArgs())
        Exit Sub
L0:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error Number: " & Err.Number)
        Exit Sub
    End Sub

    Private Sub cboZUnit_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboZUnit.TextChanged
        Dim dblZUnit As Double
        ' Index order follows cboZUnit's items; an index of -1 or above 4 leaves dblZUnit at 0,
        ' and that 0 is stored as the factor.
        If cboZUnit.SelectedIndex = 0 Then 'meters
            dblZUnit = 1.0#
        ElseIf cboZUnit.SelectedIndex = 1 Then  'feet
            dblZUnit = 0.3048
        ElseIf cboZUnit.SelectedIndex = 2 Then   '"centimeter" ' in meters conversion
            dblZUnit = 0.01
        ElseIf cboZUnit.SelectedIndex = 3 Then   '"inches" ' in meters conversion
            dblZUnit = 0.0254
        ElseIf cboZUnit.SelectedIndex = 4 Then   '"yard or yards" in meters conversion
            dblZUnit = 0.9144
        End If

        m_dblZUnit = dblZUnit

        ' Puts the factor in gxdic under mxePST.ePST_propZfactor as soon as a unit is picked,
        ' before OK is pressed.
        saveVariantToDictionary(gxdic, mxePST.ePST_propZfactor, m_dblZUnit)

    End Sub

    Private Sub frmMapInfo_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        mCommon.TopMost(Me)
    End Sub


    Sub setXYunitCombo()
        Dim pUnitIndex As Short

        ' A zero factor marks the unit as undefined and leaves the combo empty, so OK stays
        ' blocked until the user picks a unit.
        If m_dblXYUnit = 0 Then
            bUndefined = True
        Else
            bUndefined = False
            If m_dblXYUnit = 1.0# Then
                pUnitIndex = 0
            ElseIf Int(m_dblXYUnit * 100) = 30 Then 'feet
                pUnitIndex = 1
            ElseIf Int(m_dblXYUnit * 100) = 91 Then 'yards 
                pUnitIndex = 2
            ElseIf m_dblXYUnit = 1000# Then 'kilometer
                pUnitIndex = 3
            ElseIf Int(m_dblXYUnit) = 1609 Then 'miles
                pUnitIndex = 4
            ElseIf Int(m_dblXYUnit) = 111194 Then 'degrees
                pUnitIndex = 5
            Else
                ' An unrecognized factor only triggers a warning; pUnitIndex keeps its default of
                ' 0, so the first item is selected.
                MsgBox("unknown unit=" & m_dblXYUnit, MsgBoxStyle.Exclamation, "ArcAPEX")
            End If
            ' Setting Text selects the matching item, which raises the change handlers; these lock
            ' the combo and fill in the cell size and area.
            cboXYUnit.Text = VB6.GetItemString(cboXYUnit, pUnitIndex)
        End If

    End Sub
    Sub setZunitCombo()
        Dim pUnitIndex As Short

        ' m_dblZUnit is set only by cboZUnit_TextChanged, so on a fresh instance it is 0 and the Z
        ' combo starts empty. This routine also overwrites the bUndefined value left by
        ' setXYunitCombo.
        If m_dblZUnit = 0 Then
            bUndefined = True
        Else
            bUndefined = False
            If m_dblZUnit = 1.0# Then
                pUnitIndex = 0
            ElseIf Int(m_dblZUnit * 100) = 30 Then 'feet
                pUnitIndex = 1
            ElseIf m_dblZUnit = 0.01 Then 'cm
                pUnitIndex = 2
            ElseIf Int(m_dblZUnit * 1000) = 25 Then 'inches
                pUnitIndex = 3
            ElseIf Int(m_dblZUnit * 100) = 91 Then 'yards
                pUnitIndex = 4

            Else
                ' As with XY, an unrecognized factor only triggers a warning and falls back to
                ' index 0.
                MsgBox("unknown unit=" & m_dblZUnit, MsgBoxStyle.Exclamation, "ArcAPEX")
            End If
            cboZUnit.Text = VB6.GetItemString(cboZUnit, pUnitIndex)
        End If

    End Sub
    Private Sub frmMapInfo_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed

    End Sub

    ''' <summary>
    ''' Appends a description of the reference to lstGetInfoList without clearing it. The
    ''' geographic, projected and unknown checks run independently, followed by offset, unit and
    ''' domain lines for each of XY, Z and M that the reference has precision for.
    ''' </summary>
    Public Sub SpatialRefInfo(ByRef pSpatialReference As ISpatialReference)

        Dim dFalseMOrigin As Double
        Dim dFalseXOrigin As Double
        Dim dFalseYOrigin As Double
        Dim dFalseZOrigin As Double
        Dim dMUnits As Double
        Dim dXYUnits As Double
        Dim dZUnits As Double
        Dim dXMax As Double
        Dim dXMin As Double
        Dim dYMax As Double
        Dim dYMin As Double
        Dim dMMax As Double
        Dim dMMin As Double
        Dim dZMax As Double
        Dim dZMin As Double
        Dim pGCS As IGeographicCoordinateSystem
        ' GetParameters is given 16 slots; the loop below reads only the first 15.
        Dim aparams(0 To 15) As IParameter
        Dim pUCS As IUnknownCoordinateSystem
        Dim PPCS As IProjectedCoordinateSystem4GEN

        lstGetInfoList.Items.Add("Spatial Reference Name: " + pSpatialReference.Name)

        If TypeOf pSpatialReference Is IGeographicCoordinateSystem Then
            pGCS = pSpatialReference
            lstGetInfoList.Items.Add("Type: Geographic Coordinate System")
            lstGetInfoList.Items.Add("Unit: " + pGCS.CoordinateUnit.Name)
            lstGetInfoList.Items.Add("Datum ")
            lstGetInfoList.Items.Add("     Name: " + pGCS.Datum.Name)
            lstGetInfoList.Items.Add("     Spheroid ")
            lstGetInfoList.Items.Add("          Name: " + pGCS.Datum.Spheroid.Name)
            lstGetInfoList.Items.Add("          Flattening: " + CStr(pGCS.Datum.Spheroid.Flattening))
            lstGetInfoList.Items.Add("          SimiMajorAxis: " + CStr(pGCS.Datum.Spheroid.SemiMajorAxis))
            lstGetInfoList.Items.Add("          SimiMinorAxis0: " + CStr(pGCS.Datum.Spheroid.SemiMinorAxis))
            lstGetInfoList.Items.Add("Prime Meridian: ")
            lstGetInfoList.Items.Add("     Name: " + pGCS.PrimeMeridian.Name)
            lstGetInfoList.Items.Add("     Longitude: " + CStr(pGCS.PrimeMeridian.Longitude))
            lstGetInfoList.Items.Add("     Factory Code: " + CStr(pGCS.PrimeMeridian.FactoryCode))
        End If

        If TypeOf pSpatialReference Is IProjectedCoordinateSystem Then
            ' The cast to IProjectedCoordinateSystem4GEN gives access to GetParameters; with
            ' Option Strict Off, it is checked only at run time.
            PPCS = CType(pSpatialReference, IProjectedCoordinateSystem4GEN)
            lstGetInfoList.Items.Add("Type: Projected Coordinate System")
            lstGetInfoList.Items.Add("CoordinateUnit: ")
            lstGetInfoList.Items.Add("     Name: " + PPCS.CoordinateUnit.Name)
            lstGetInfoList.Items.Add("     Factor: " + CStr(PPCS.CoordinateUnit.ConversionFactor))
            lstGetInfoList.Items.Add("Factory Code: " + CStr(PPCS.FactoryCode))
            lstGetInfoList.Items.Add("Projection: ")
            lstGetInfoList.Items.Add("     Name: " + PPCS.Projection.Name)
            lstGetInfoList.Items.Add("     Classification: " + CStr(PPCS.Projection.Classification))
            lstGetInfoList.Items.Add("     Factory Code: " + CStr(PPCS.Projection.FactoryCode))
            lstGetInfoList.Items.Add("Factory Code: " + CStr(PPCS.FactoryCode))
            lstGetInfoList.Items.Add("False Easting: " + CStr(PPCS.FalseEasting))
            lstGetInfoList.Items.Add("False Northing: " + CStr(PPCS.FalseNorthing))
            lstGetInfoList.Items.Add("Geographic Coordinate System: ")
            lstGetInfoList.Items.Add("     Name: " + PPCS.GeographicCoordinateSystem.Name)
            PPCS.GetParameters(aparams)

            lstGetInfoList.Items.Add("Default Parameters")
            ' Reading .Name from a slot that GetParameters left empty raises an error; Resume Next
            ' skips that line, so the filled parameters among the first 15 are still listed.
            On Error Resume Next
            For i = 0 To 14
                lstGetInfoList.Items.Add("    " + aparams(i).Name + ": " + CStr(aparams(i).Value))
            Next
            ' Restores the handler; its Err.Number test lets a cleared error end quietly instead
            ' of showing a message.
            On Error GoTo L0

        End If

        If TypeOf pSpatialReference Is IUnknownCoordinateSystem Then
            pUCS = pSpatialReference
            lstGetInfoList.Items.Add("Type: Unknown Coordinate System")
            lstGetInfoList.Items.Add("Unit: Unknown")
        Else
            lstGetInfoList.Items.Add("Nonsense")
        End If

        ' Offsets, units and domain are read only when the reference carries XY precision; the Z
        ' and M sections below follow the same rule.
        If pSpatialReference.HasXYPrecision = True Then
            pSpatialReference.GetFalseOriginAndUnits(dFalseXOrigin, dFalseYOrigin, dXYUnits)
            pSpatialReference.GetDomain(dXMin, dXMax, dYMin, dYMax)
            lstGetInfoList.Items.Add("X Offset: " + CStr(dFalseXOrigin))
            lstGetInfoList.Items.Add("Y Offset: " + CStr(dFalseYOrigin))
            lstGetInfoList.Items.Add("XY Units: " + CStr(dXYUnits))
            lstGetInfoList.Items.Add("XY Domain")
            lstGetInfoList.Items.Add("    Xmin: " + CStr(dXMin))
            lstGetInfoList.Items.Add("    Xmax: " + CStr(dXMax))
            lstGetInfoList.Items.Add("    Ymin: " + CStr(dYMin))
            lstGetInfoList.Items.Add("    Ymax: " + CStr(dYMax))
        End If

        If pSpatialReference.HasZPrecision = True Then
            pSpatialReference.GetZFalseOriginAndUnits(dFalseZOrigin, dZUnits)
            pSpatialReference.GetZDomain(dZMin, dZMax)
            lstGetInfoList.Items.Add("Z Offset: " + CStr(dFalseZOrigin))
            lstGetInfoList.Items.Add("Z Units: " + CStr(dZUnits))
            lstGetInfoList.Items.Add("Z Domain")
            lstGetInfoList.Items.Add("    Zmin: " + CStr(dZMin))
            lstGetInfoList.Items.Add("    Zmax: " + CStr(dZMax))
        End If
        If pSpatialReference.HasMPrecision = True Then
            pSpatialReference.GetMFalseOriginAndUnits(dFalseMOrigin, dMUnits)
            pSpatialReference.GetMDomain(dMMin, dMMax)
            lstGetInfoList.Items.Add("M Offset: " + CStr(dFalseMOrigin))
            lstGetInfoList.Items.Add("M Units: " + CStr(dMUnits))
            lstGetInfoList.Items.Add("M Domain")
            lstGetInfoList.Items.Add("    Mmin: " + CStr(dMMin))
            lstGetInfoList.Items.Add("    Mmax: " + CStr(dMMax))
        End If
        Exit Sub
L0:
        If Err.Number = 0 Then
            Exit Sub
        Else
            MsgBox(Err.Description + " " + CStr(Err.Number), MsgBoxStyle.Exclamation, "ArcAPEX")
            Exit Sub
        End If
    End Sub

    Private Sub ProjectMainMap(ByRef pMap As IMap, ByRef pGGCS As IGeographicCoordinateSystem, ByRef pPCS As IProjectedCoordinateSystem)
        Dim pEnvelopeProj As ESRI.ArcGIS.Geometry.IEnvelope
        Dim pEnvelop As ESRI.ArcGIS.Geometry.IEnvelope
        With pEnvelop
            .Project(pGGCS)
            .XMin = -7
            .XMax = 28
            .YMin = 20
            .YMax = 95
            'unproject extent
            .Project(pMap.SpatialReference)
        End With
        pEnvelop = Nothing

    End Sub


    ''' <summary>Shows the spatial reference and the units of the calling form's DEM.</summary>
    Private Sub frmMapInfo_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim pRL As IRasterLayer
        If strCallingForm = "frmMain" Then
            pRL = frmMainForm.SourceDemRasterLayer
        Else
            pRL = frmMainSwatApexForm.SourceDemRasterLayer
        End If
        ' With no DEM layer nothing is read, so the list and both combos stay empty and OK keeps
        ' asking for units.
        If pRL Is Nothing Then Exit Sub
        ' Cell size and XY factor are read first, because setXYunitCombo uses m_dblXYUnit and the
        ' text change it raises multiplies m_dblCellsize by that factor.
        m_dblCellsize = ras_cellSize(pRL.Raster)
        m_dblXYUnit = unit_XYFactor(pRL)
        setSpatialReference()
        setXYunitCombo()
        setZunitCombo()
    End Sub
End Class
