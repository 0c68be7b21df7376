Public Class frmSettings

    ''' <summary>
    ''' Controls are Nothing until InitializeComponent creates them, so initialize after it.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
