' Stand-in for the DevExpress WinForms controls, used so the program builds and runs.
' Toast notifications: ShowNotification shows a small ToastForm on the UI thread; no event is raised.
Imports System.ComponentModel
Imports System.Threading
Imports System.Linq
Imports System.Xml

Namespace DevExpress.XtraBars.ToastNotifications

    Public Enum ToastNotificationSound
        [Default]
    End Enum
    Public Enum ToastNotificationDuration
        [Default]
    End Enum
    Public Enum AppLogoCrop
        None
    End Enum
    Public Enum ToastNotificationTemplate
        ToastText04
    End Enum

    Public Interface IToastNotificationProperties
        Property Header As String
        Property Body As String
        Property Body2 As String
    End Interface

    Public Class ToastNotification
        Implements IToastNotificationProperties
        Public Property ID As Object
        Public Property Header As String Implements IToastNotificationProperties.Header
        Public Property Body As String Implements IToastNotificationProperties.Body
        Public Property Body2 As String Implements IToastNotificationProperties.Body2

        ' Only the id and the three texts are kept; the other settings are accepted and dropped.
        Public Sub New(id As Object, a2 As Object, a3 As Object, a4 As Object, a5 As Object, a6 As Object, a7 As Object,
                       header As String, body As String, body2 As String, a11 As Object,
                       sound As ToastNotificationSound, duration As ToastNotificationDuration, a14 As Object,
                       crop As AppLogoCrop, template As ToastNotificationTemplate)
            Me.ID = id : Me.Header = header : Me.Body = body : Me.Body2 = body2
        End Sub
    End Class

    Public Class ToastNotificationEventArgs
        Inherits EventArgs
        ''' <summary>
        ''' NotificationID has no setter and is never assigned, so it is always Nothing in this
        ''' stub, as are Arguments and ToastContent below; DevExpress fills it with the ID of the
        ''' notification the event concerns.
        ''' </summary>
        Public ReadOnly Property NotificationID As Object
    End Class

    Public Class ToastNotificationActivatedEventArgs
        Inherits ToastNotificationEventArgs
        Public ReadOnly Property Arguments As String
    End Class

    Public Class UpdateToastContentEventArgs
        Inherits EventArgs
        Public ReadOnly Property ToastContent As XmlDocument
    End Class

    Public Class ToastNotificationActivator
        Public Overridable Sub OnActivate(arguments As String, data As Dictionary(Of String, String))
        End Sub
    End Class

    Public Class ToastNotificationsManager
        Inherits Component
        Implements ISupportInitialize
        Private ReadOnly ui As SynchronizationContext
        Public Property ApplicationId As String
        Public ReadOnly Property Notifications As New List(Of IToastNotificationProperties)
        Public Event Activated(sender As Object, e As ToastNotificationEventArgs)
        Public Event UpdateToastContent(sender As Object, e As UpdateToastContentEventArgs)

        ''' <summary>Binds to the constructing (UI) thread: toasts are shown there.</summary>
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
            ui = TryCast(SynchronizationContext.Current, WindowsFormsSynchronizationContext)
            If ui Is Nothing Then ui = New WindowsFormsSynchronizationContext()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Callable from any thread: copies the texts now and shows a ToastForm on the UI thread.</summary>
        Public Sub ShowNotification(notification As IToastNotificationProperties)
            Dim header = notification.Header, body = notification.Body, body2 = notification.Body2
            ui.Post(Sub(state) Call New ToastForm(header, body, body2).Show(), Nothing)
        End Sub
    End Class

    ''' <summary>A shown toast: Text is the header; labels "lblBody" and "lblBody2" hold the bodies.</summary>
    Public Class ToastForm
        Inherits Form

        Public Sub New(header As String, body As String, body2 As String)
            Name = "ToastForm" : Text = header
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            ShowInTaskbar = False : TopMost = True
            StartPosition = FormStartPosition.Manual
            ClientSize = New Size(360, 110)
            Controls.Add(New Label With {.Name = "lblBody2", .Text = body2, .Dock = DockStyle.Top, .Height = 50, .Padding = New Padding(6)})
            Controls.Add(New Label With {.Name = "lblBody", .Text = body, .Dock = DockStyle.Top, .Height = 55, .Padding = New Padding(6),
                                         .Font = New Font(Font, FontStyle.Bold)})
            Dim shown = Application.OpenForms.OfType(Of ToastForm)().Count()
            Dim workingArea = Screen.PrimaryScreen.WorkingArea
            Location = New Point(workingArea.Right - Width - 8, Math.Max(workingArea.Top, workingArea.Bottom - (Height + 4) * (shown + 1)))
        End Sub
    End Class

End Namespace
