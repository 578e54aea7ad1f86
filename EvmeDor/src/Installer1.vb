Imports System.ComponentModel
Imports System.Configuration.Install
Imports System.Runtime.InteropServices
''' <summary>
''' RunInstaller(True) lets the setup program discover this class and call Install and Uninstall.
''' </summary>
<RunInstaller(True)> Public Class Installer1
    Inherits System.Configuration.Install.Installer

    'Installer overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer.
    Private components As IContainer

    'Required method for Designer support - do not modify
    'The contents of this method may be modified in the Code Editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New Container()
    End Sub
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    Public Overrides Sub Install(ByVal stateSaver As IDictionary)
        MyBase.Install(stateSaver)

        ' Registers ActiveX controls in your assembly.
        Dim installerRegistrationServices As New RegistrationServices()
        ' SetCodeBase stores this assembly's file path in the registry, so COM can load it outside
        ' the global assembly cache.
        installerRegistrationServices.RegisterAssembly([GetType]().Assembly, AssemblyRegistrationFlags.SetCodeBase)
    End Sub

    Public Overrides Sub Uninstall(ByVal savedState As IDictionary)
        MyBase.Uninstall(savedState)

        ' Unregisters ActiveX controls in your assembly.
        Dim installerUnRegistrationServices As New RegistrationServices()
        ' Reverses the registration made in Install, removing the COM entries for this assembly.
        installerUnRegistrationServices.UnregisterAssembly([GetType]().Assembly)
    End Sub
End Class
