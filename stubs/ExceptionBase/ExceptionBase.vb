' Stands in for ExceptionBase (Exception.NET), the bug reporter: Track shows the report window, and
' Send posts the report to the address in Server.Server when one is set.
Imports System.Collections.Specialized
Imports System.Net

Public Class ExceptionBase
    Public ReadOnly Property Server As New ReportServer
    Public ReadOnly Property Language As New ReportLanguage
    Private ReadOnly ProgramId As Integer
    Private ReadOnly Version As String
    Private ReadOnly Icon As Icon

    Public Sub New(server As String, programId As Integer, version As String, icon As Icon)
        Me.Server.Server = server
        Me.ProgramId = programId
        Me.Version = version
        Me.Icon = icon
    End Sub

    ' showWindow asks the user first; exitAfter ends the program once the report is done.
    Public Sub Track(ex As Exception, showWindow As Boolean, exitAfter As Boolean)
        If showWindow Then
            ShowReport(ex)
        Else
            Send(ex, "")
        End If
        If exitAfter Then Application.Exit()
    End Sub

    Private Sub ShowReport(ex As Exception)
        Dim description As New TextBox With {.Multiline = True, .Dock = DockStyle.Fill}
        Dim details As New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Fill, .ScrollBars = ScrollBars.Both,
            .Text = Language.errorDetailCaption & ": " & ex.ToString() & vbCrLf &
                    Language.appVersionCaption & ": " & Version & vbCrLf &
                    Language.osVersionCaption & ": " & Environment.OSVersion.ToString()}
        Dim tabs As New TabControl With {.Dock = DockStyle.Fill}
        tabs.TabPages.Add(Language.tabInputCaption)
        tabs.TabPages.Add(Language.tabDetailedInfoCaption)
        tabs.TabPages(0).Controls.Add(description)
        tabs.TabPages(1).Controls.Add(details)
        Dim skip As New Button With {.Text = Language.bSkip, .DialogResult = DialogResult.Cancel, .AutoSize = True}
        Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .Height = 34}
        buttons.Controls.Add(skip)
        buttons.Controls.Add(New Button With {.Text = Language.bSend, .DialogResult = DialogResult.OK, .AutoSize = True})
        Using window As New Form With {.Text = Language.winTitle, .Icon = Icon, .Size = New Size(520, 400), .CancelButton = skip,
                                       .StartPosition = FormStartPosition.CenterScreen}
            window.Controls.Add(tabs)
            window.Controls.Add(buttons)
            window.Controls.Add(New Label With {.Text = Language.winDescription, .Dock = DockStyle.Top, .Height = 48})
            If window.ShowDialog() = DialogResult.OK Then Send(ex, description.Text)
        End Using
    End Sub

    Private Sub Send(ex As Exception, description As String)
        If String.IsNullOrEmpty(Server.Server) Then Return
        Using client As New WebClient
            client.UploadValues(Server.Server, New NameValueCollection From {
                {"programId", ProgramId.ToString()}, {"version", Version}, {"os", Environment.OSVersion.ToString()},
                {"error", ex.ToString()}, {"description", description}})
        End Using
    End Sub
End Class

Public Class ReportServer
    Public Property Server As String
End Class

Public Class ReportLanguage
    Public Property appVersionCaption As String = "Application version"
    Public Property bSend As String = "Send"
    Public Property bSkip As String = "Skip"
    Public Property errorDetailCaption As String = "Error"
    Public Property osVersionCaption As String = "OS version"
    Public Property tabDetailedInfoCaption As String = "Details"
    Public Property tabInputCaption As String = "Description"
    Public Property winDescription As String = "An error occurred. Please describe what led to it."
    Public Property winTitle As String = "Error report"
End Class
