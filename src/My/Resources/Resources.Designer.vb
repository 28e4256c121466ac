Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("OQuery.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend ReadOnly Property OSQL() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("OSQL", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to &lt;?xml version=&quot;1.0&quot; encoding=&quot;utf-8&quot; ?&gt;
        '''&lt;SyntaxDefinition name=&quot;Oracle SQL Syntax&quot;&gt;
        '''	&lt;Environment&gt;
        '''		&lt;Default color=&quot;#000000&quot; bgcolor=&quot;#FFFFFF&quot; /&gt;
        '''		&lt;Selection color=&quot;White&quot; bgcolor=&quot;#0058e5&quot; /&gt;
        '''		&lt;VRuler color=&quot;LightGray&quot;  /&gt;
        '''		&lt;LineNumbers color=&quot;Lime&quot; /&gt;
        '''		&lt;SpellCheckerError color=&quot;Cyan&quot; type=&quot;Wave&quot; /&gt;
        '''	&lt;/Environment&gt;
        '''	&lt;Properties&gt;
        '''		&lt;Property name=&quot;LineComment&quot; value=&quot;--&quot;/&gt; [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property SyntaxModes() As String
            Get
                Return ResourceManager.GetString("SyntaxModes", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
