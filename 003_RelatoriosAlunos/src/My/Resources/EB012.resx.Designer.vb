Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module EB012__
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("EB012__", GetType(EB012__).Assembly)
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
        '''  Looks up a localized string similar to {
        '''    &quot;name_1058ca5c-0f15-4c21-8fb7-a6b69b4eb783&quot;: {
        '''        &quot;cultures&quot;: {
        '''            &quot;default&quot;: {
        '''                &quot;styleExpressions&quot;: {
        '''                    &quot;ChildrenVisibility&quot;: &quot;=[CalculateChildrenVisibility]()&quot;,
        '''                    &quot;Text&quot;: &quot;=[GetString](&apos;EB012&apos;, Fields.Classificacoes.Valor)&quot;
        '''                }
        '''            }
        '''        }
        '''    },
        '''    &quot;name_8b4553dc-337b-4178-a784-51cf6b871833&quot;: {
        '''        &quot;cultures&quot;: {
        '''            &quot;default&quot;: {
        '''                &quot;styleExpressions&quot;: {
        '''                    &quot;ChildrenVisibility&quot;: &quot;=[CalculateChildrenVisibility]()&quot;
        '''                }
        '''            }
        '''        }
        '''    },
        '''    &quot;name_acc5265d-1cb5-431c-a1bd-abc8f7f4c4b4&quot;: {
        '''        &quot;cultures&quot;: {
        '''            &quot;default&quot;: {
        '''                &quot;styleExpressions&quot;: {
        '''                    &quot;Text&quot;: &quot;=[GetNextString](&apos;EB012&apos;, Fields.AvaliacoesAnuais)&quot;
        '''                }
        '''      [rest of string was truncated]&quot;;.
        '''</summary>
        Friend ReadOnly Property EB012() As String
            Get
                Return ResourceManager.GetString("EB012", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
