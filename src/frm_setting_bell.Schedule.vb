' A Windows form that keeps its state as empty-string fields and twelve-slot string arrays. The
' constructor builds the designer controls, and Dispose releases the component container before
' running the base form's cleanup.
Partial Public Class frm_setting_bell
    Inherits System.Windows.Forms.Form

    Dim pag As String = ""
    Dim day_on As String = ""
    Dim lang_loop0 As String = ""
    Dim sound_time2_0 As String = ""
    ''' <summary>
    ''' An upper bound of 11 gives each of these arrays twelve elements, indices 0 through 11.
    ''' </summary>
    Dim h_(11) As String
    Dim m_(11) As String
    Dim oot(11) As String
    Dim sound_time(11) As String
    Dim voices(11) As String
    Dim lang_loop(11) As String
    Dim sound_time2_(11) As String
    Dim voices2_(11) As String
    Dim music_mode(11) As String
    Dim _p0 As String = ""
    Dim _p1 As String = ""
    Dim _p2 As String = ""
    Dim _p3 As String = ""
    ''' <summary>
    ''' The only field given a non-empty starting value.
    ''' </summary>
    Dim one_tow As String = "one"
    Dim new_code0 As String = ""
    Dim new_code1 As String = ""
    Dim new_code2 As String = ""
    Dim new_code3 As String = ""
    Dim new_code_all As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so base disposal still runs if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
