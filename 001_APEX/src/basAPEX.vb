Option Strict Off
Option Explicit On
Module basAPEX
    ''' <summary>
    ''' Friend, so only code in this assembly can read or replace these references.
    ''' </summary>
    Friend m_pMxDoc As ESRI.ArcGIS.ArcMapUI.IMxDocument
    Friend m_pActView As ESRI.ArcGIS.Carto.IActiveView
End Module
