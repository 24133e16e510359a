Namespace My.Resources

    ''' <summary>
    ''' The program's resources. The row icons are blank placeholder images: the original art is
    ''' not part of this source.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private Function BlankImage() As Global.System.Drawing.Bitmap
            Return New Global.System.Drawing.Bitmap(16, 16)
        End Function

        Friend ReadOnly Property blank() As Global.System.Drawing.Bitmap
            Get
                Return BlankImage()
            End Get
        End Property

        Friend ReadOnly Property user_information() As Global.System.Drawing.Bitmap
            Get
                Return BlankImage()
            End Get
        End Property

        Friend ReadOnly Property sign_warning() As Global.System.Drawing.Bitmap
            Get
                Return BlankImage()
            End Get
        End Property

        Friend ReadOnly Property sign_warning_toxic() As Global.System.Drawing.Bitmap
            Get
                Return BlankImage()
            End Get
        End Property

        Friend ReadOnly Property cookies_preferences() As Global.System.Drawing.Bitmap
            Get
                Return BlankImage()
            End Get
        End Property
        Friend ReadOnly Property Types_FOD130003() As String
            Get
                Return "The value for column 'FOD130' in table 'SFA_per_100gFood' is DBNull."
            End Get
        End Property

        Friend ReadOnly Property Types_FOD140003() As String
            Get
                Return "The value for column 'FOD140' in table 'SFA_per_100gFood' is DBNull."
            End Get
        End Property

        Friend ReadOnly Property Types_FOD150003() As String
            Get
                Return "The value for column 'FOD150' in table 'SFA_per_100gFood' is DBNull."
            End Get
        End Property

        Friend ReadOnly Property Types_FOD160003() As String
            Get
                Return "The value for column 'FOD160' in table 'SFA_per_100gFood' is DBNull."
            End Get
        End Property

        Friend ReadOnly Property Types_FOD170003() As String
            Get
                Return "The value for column 'FOD170' in table 'SFA_per_100gFood' is DBNull."
            End Get
        End Property

        Friend ReadOnly Property Types_FOD180003() As String
            Get
                Return "The value for column 'FOD180' in table 'SFA_per_100gFood' is DBNull."
            End Get
        End Property

        Friend ReadOnly Property Types_FOD190003() As String
            Get
                Return "The value for column 'FOD190' in table 'SFA_per_100gFood' is DBNull."
            End Get
        End Property

        Friend ReadOnly Property Types_FOD200003() As String
            Get
                Return "The value for column 'FOD200' in table 'SFA_per_100gFood' is DBNull."
            End Get
        End Property
    End Module
End Namespace
