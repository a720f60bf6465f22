'------------------------------------------------------------------------------
' The program's images in My Project\Resources.resx (manifest name WelvaZa.Resources).
'------------------------------------------------------------------------------

Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("WelvaZa.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>Picture of an information message (mBoxTyp.Info).</summary>
        Friend ReadOnly Property fzd0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fzd0"), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Picture of a question (mBoxTyp.Quest).</summary>
        Friend ReadOnly Property fzd1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fzd1"), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Picture of an alarm (mBoxTyp.Alarm).</summary>
        Friend ReadOnly Property fzd2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fzd2"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
