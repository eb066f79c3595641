Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  The project's resources (Resources.resx).
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ConcreteBlock.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>The program's icon (a blank placeholder).</summary>
        Friend ReadOnly Property icon() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("icon"), System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace
