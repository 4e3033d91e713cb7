Imports MKNetLib
Imports System.Data.SqlTypes

Namespace HyperSpin_RomManager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class frm_Main
    Inherits MKNetLib.frm_MKBaseform

    'Wird vom Windows Form-Designer benötigt.
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This is created only in the constructor and wraps RomDataSet, so it depends on
    ''' InitializeComponent having run first.
    ''' </summary>
    Private _settings As MKNetLib.cls_MKSettings
    Private _isUpdating As Boolean
    Private _expandedPreviewHeight As Integer

    ''' <summary>
    ''' The order in this constructor matters. RomDataSet has no initializer, so it stays Nothing
    ''' until InitializeComponent has run, and the settings object can only be built from it
    ''' afterwards. Moving the cls_MKSettings line above InitializeComponent would pass Nothing
    ''' instead of the data set.
    ''' </summary>
    Public Sub New()
        ' This is cleared before InitializeComponent runs, so it reads False while the designer
        ' code builds the controls and binds the data.
        _isUpdating = False

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        _settings = New cls_MKSettings(RomDataSet)

    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is always disposed, even if disposing the
        ' component container throws.
        Try
            ' Components are released only on an explicit Dispose, not when called with disposing
            ' set to False. The container can be Nothing if no component was ever placed in it,
            ' which is why it is checked first.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' The base call has to run on every path so the form's own handle and resources are
            ' released.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
End Namespace
