Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        ' Assigned before InitializeComponent, so hvColor already holds LightPink while the
        ' designer code builds the controls.
        hvColor = System.Drawing.Color.LightPink
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' components can be Nothing when the designer created no components, so the check
            ' avoids a null call.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs on both paths, so the base Form always gets to release its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
