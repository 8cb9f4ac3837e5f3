Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  Kaynak aramaları vb. yapabilmek için, tür belirlenmiş bir kaynak sınıfı.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Bu sınıf tarafından kullanılan, önbelleğe alınmış ResourceManager örneğini döndürür.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Sınavkopter.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Bu kaynak sınıfını kullanarak tüm kaynak aramaları için geçerli olan, geçerli iş parçacığının CultureInfo özelliğini 
        '''  geçersiz kılar.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  abc adlı yerelleştirilmiş bir dize arar.
        '''</summary>
        Friend ReadOnly Property abc() As String
            Get
                Return ResourceManager.GetString("abc", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  abcd adlı yerelleştirilmiş bir dize arar.
        '''</summary>
        Friend ReadOnly Property abcd() As String
            Get
                Return ResourceManager.GetString("abcd", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  abcde adlı yerelleştirilmiş bir dize arar.
        '''</summary>
        Friend ReadOnly Property abcde() As String
            Get
                Return ResourceManager.GetString("abcde", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
