' Stand-in for the fax client's ActiveX controls (AxSFCSLib), which need COM and the vendor's
' control. A setting points them at this machine: the environment variable SFCS_FOLDER names the
' fax client's folder, its subfolder SEND is the send-mission folder, and the fax service counts
' as running while a file named service.run exists in SFCS_FOLDER.

Namespace AxSFCSLib

    ''' <summary>What both controls take from the form: OcxState and ISupportInitialize.</summary>
    Public MustInherit Class AxSFCSControl
        Inherits Control
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    Public Class AxSFCSEnv
        Inherits AxSFCSControl

        ''' <summary>The path of name in SFCS_FOLDER, or Nothing where that is not set.</summary>
        Friend Shared Function InFolder(ByVal name As String) As String
            Dim folder As String = Environment.GetEnvironmentVariable("SFCS_FOLDER")
            If String.IsNullOrEmpty(folder) Then Return Nothing
            Return Path.Combine(folder, name)
        End Function

        Public Function CheckInstall() As Integer
            Return If(Directory.Exists(InFolder("")), 0, 1)
        End Function

        Public Function CheckSubFolder(ByVal lMode As Integer) As Integer
            Return If(Directory.Exists(InFolder("SEND")), 0, 1)
        End Function

        Public Function CheckServiceStatus() As Integer
            Return If(File.Exists(InFolder("service.run")), 1, 0)
        End Function

    End Class

    Public Class AxSFCSSendFax
        Inherits AxSFCSControl

        Private Shared ReadOnly s_sendKeys As String() = {"Fax", "Company", "Division", "Position", "Name", "Title", "Telephone", "ZipCode", "Address1", "Address2", "FCode", "FreeArea", "Speed", "Comp", "Ecm", "Line", "Priority", "Time"}
        Private ReadOnly m_sendInfo As New List(Of Object())
        Private ReadOnly m_docInfo As New List(Of String)

        Public Sub ResetSendInfo()
            m_sendInfo.Clear()
        End Sub

        Public Function AddSendInfoEx(ByVal pFax As String, ByVal pCompany As String, ByVal pDivision As String, ByVal pPosition As String, ByVal pName As String, ByVal pTitle As String, ByVal pTelephone As String, ByVal pZipCode As String, ByVal pAddress1 As String, ByVal pAddress2 As String, ByVal pFCode As String, ByVal pFreeArea As String, ByVal sSpeed As Short, ByVal sComp As Short, ByVal sEcm As Short, ByVal sLine As Short, ByVal sPriority As Short, ByVal pTime As String) As Integer
            m_sendInfo.Add(New Object() {pFax, pCompany, pDivision, pPosition, pName, pTitle, pTelephone, pZipCode, pAddress1, pAddress2, pFCode, pFreeArea, sSpeed, sComp, sEcm, sLine, sPriority, pTime})
            Return 0
        End Function

        Public Sub ResetDocInfo()
            m_docInfo.Clear()
        End Sub

        Public Function AddDocInfo(ByVal pDocName As String) As Integer
            m_docInfo.Add(pDocName)
            Return 0
        End Function

        ''' <summary>
        ''' Writes one new send-mission file into the SEND folder, holding every value given, as
        ''' UTF-8 key=value lines. Returns 101 with no recipient, 104 with neither document nor
        ''' cover, 1 where the SEND folder does not exist, else 0.
        ''' </summary>
        Public Function MakeSendMissionEx(ByVal pCoverName As String, ByVal pFontName As String, ByVal sFontSize As Short, ByVal pUserInfo As String, ByVal pUserID As String, ByVal pAcount As String) As Integer
            If m_sendInfo.Count = 0 Then Return 101
            If m_docInfo.Count = 0 AndAlso String.IsNullOrEmpty(pCoverName) Then Return 104
            Dim folder As String = AxSFCSEnv.InFolder("SEND")
            If Not Directory.Exists(folder) Then Return 1

            Dim mission As New StringBuilder()
            mission.AppendLine("CoverName=" & pCoverName)
            mission.AppendLine("FontName=" & pFontName)
            mission.AppendLine("FontSize=" & sFontSize)
            mission.AppendLine("UserInfo=" & pUserInfo)
            mission.AppendLine("UserID=" & pUserID)
            mission.AppendLine("Acount=" & pAcount)
            For i As Integer = 0 To m_sendInfo.Count - 1
                For k As Integer = 0 To s_sendKeys.Length - 1
                    mission.AppendLine("Send" & (i + 1) & "." & s_sendKeys(k) & "=" & CStr(m_sendInfo(i)(k)))
                Next
            Next
            For i As Integer = 0 To m_docInfo.Count - 1
                mission.AppendLine("Doc" & (i + 1) & "=" & m_docInfo(i))
            Next
            File.WriteAllText(Path.Combine(folder, Guid.NewGuid().ToString("N") & ".txt"), mission.ToString(), New UTF8Encoding(False))
            Return 0
        End Function

    End Class

End Namespace
