Imports IxmeDex.Commun
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.Drawing.Imaging
Imports System.Windows.Forms
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports System.Net.Mail
Imports System.Timers
Imports System.Drawing.Drawing2D

Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

#Region "Déclarations"
    ''' <summary>
    ''' These initializers run before InitializeComponent, so the icons are already loaded when the
    ''' layout is built.
    ''' </summary>
    Private B1Icon As Drawing.Icon = My.Resources.Thumbnail_maps '---------------------------------------------------------------- Buton icônes position normales
    Private B2Icon As Drawing.Icon = My.Resources.Thumbnail_storm
    Private B3Icon As Drawing.Icon = My.Resources.Thumbnail_navigator
    Private B4Icon As Drawing.Icon = My.Resources.Thumbnail_aide
    Private DNL_FILE As String = Nothing ' Nom du fichier téléchargé
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are disposed only on an explicit Dispose, not from the finalizer;
            ' components is Nothing when the designer added none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes sure the base form is released even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

End Class
