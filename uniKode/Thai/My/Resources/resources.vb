' Gives lazy access to the "uniKode.Resources" resource set embedded in this module's assembly,
' and holds a culture setting beside it. The manager is built on the first read of ResourceManager
' and the same instance is returned afterwards. Culture only stores and returns its value in a
' field.
Option Strict On
Imports System.Resources
Imports System.Globalization
Imports System.Reflection
Imports System.Runtime.InteropServices

Namespace My.Resources
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        ''' <summary>
        ''' Holds the cached manager; it stays Nothing until ResourceManager is first read.
        ''' </summary>
        Private resourceMan As System.Resources.ResourceManager
        
        ''' <summary>
        ''' Stays Nothing until Culture is assigned.
        ''' </summary>
        Private resourceCulture As System.Globalization.CultureInfo
        
        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As System.Resources.ResourceManager
            Get
                ' The manager is created only when nothing is cached yet, so later reads skip
                ' construction.
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    ' The base name must match the embedded resource name in the assembly that
                    ' holds this module, or lookups will not find their entries.
                    Dim temp As System.Resources.ResourceManager = New System.Resources.ResourceManager("uniKode.Resources", GetType(Resources).Assembly)
                    ' The manager is built in a local first, so the field is assigned only once
                    ' construction has finished.
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
    End Module
End Namespace
