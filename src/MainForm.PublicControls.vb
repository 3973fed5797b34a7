Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Global Variables"
    'Global Variables    
    ''' <summary>
    ''' This field is Public, unlike most of its neighbours, so code outside this assembly can reach
    ''' it. Narrowing it to Friend would break any such callers.
    ''' </summary>
    Public WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' This button is Public, so changing its access or name can break callers outside this
    ''' assembly.
    ''' </summary>
    Public WithEvents ButnSave As System.Windows.Forms.Button
    ''' <summary>
    ''' This button is Public like ButnSave, so the same limits on renaming or narrowing its access
    ''' apply.
    ''' </summary>
    Public WithEvents ResetCounterButton As System.Windows.Forms.Button

#End Region

End Class
