' Stand-in for the PDF viewer ActiveX control that the help form (frmHelpMain) hosts as ASPDF_WD. Mono has
' no PDF control, so this shows the document's file name and the section or page the code asked for.
Namespace Global.AxPdfViewerLib

    Public Class AxPdfViewer
        Inherits UserControl
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly info As New Label
        Private m_src As String = ""
        Private m_place As String = ""

        Public Sub New()
            info.Dock = DockStyle.Fill
            info.TextAlign = ContentAlignment.MiddleCenter
            Controls.Add(info)
            ShowState()
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ' The document shown.
        Public Property src As String
            Get
                Return m_src
            End Get
            Set(ByVal value As String)
                m_src = If(value, "")
                m_place = ""
                ShowState()
            End Set
        End Property

        Public Function LoadFile(ByVal fileName As String) As Boolean
            src = fileName
            Return System.IO.File.Exists(fileName)
        End Function

        ' A named destination of the document; "" is its start.
        Public Sub setNamedDest(ByVal namedDest As String)
            m_place = If(namedDest = "", "", "Section: " & namedDest)
            ShowState()
        End Sub

        Public Sub setCurrentPage(ByVal n As Integer)
            m_place = "Page: " & n
            ShowState()
        End Sub

        Private Sub ShowState()
            info.Text = "Document: " & If(m_src = "", "(none)", m_src) & vbCrLf & If(m_place = "", "Start of the document", m_place)
        End Sub
    End Class
End Namespace
