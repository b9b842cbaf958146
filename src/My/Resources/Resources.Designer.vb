Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ExerciseTraining.Resources", GetType(Resources).Assembly)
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
        
        Friend ReadOnly Property _4_Week_Cycle() As String
            Get
                Return ResourceManager.GetString("_4_Week_Cycle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property _4_Week_Cycle_Sht() As String
            Get
                Return ResourceManager.GetString("_4_Week_Cycle_Sht", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Compound_Set() As String
            Get
                Return ResourceManager.GetString("Compound_Set", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Compound_Set_Sht() As String
            Get
                Return ResourceManager.GetString("Compound_Set_Sht", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Fat_Loss() As String
            Get
                Return ResourceManager.GetString("Fat_Loss", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Fat_Loss_Sht() As String
            Get
                Return ResourceManager.GetString("Fat_Loss_Sht", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Heart_Rate() As String
            Get
                Return ResourceManager.GetString("Heart_Rate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Jump_Set() As String
            Get
                Return ResourceManager.GetString("Jump_Set", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Jump_Set_Sht() As String
            Get
                Return ResourceManager.GetString("Jump_Set_Sht", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Mens_Workout() As String
            Get
                Return ResourceManager.GetString("Mens_Workout", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Mens_Workout_Sht() As String
            Get
                Return ResourceManager.GetString("Mens_Workout_Sht", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Muscle_Gain() As String
            Get
                Return ResourceManager.GetString("Muscle_Gain", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Muscle_Gain_Sht() As String
            Get
                Return ResourceManager.GetString("Muscle_Gain_Sht", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Recovery() As String
            Get
                Return ResourceManager.GetString("Recovery", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Sample_Routine() As String
            Get
                Return ResourceManager.GetString("Sample_Routine", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Sample_Routine_Sht() As String
            Get
                Return ResourceManager.GetString("Sample_Routine_Sht", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Super_Set() As String
            Get
                Return ResourceManager.GetString("Super_Set", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Super_Set_Sht() As String
            Get
                Return ResourceManager.GetString("Super_Set_Sht", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Target_Training() As String
            Get
                Return ResourceManager.GetString("Target_Training", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Training_Factors() As String
            Get
                Return ResourceManager.GetString("Training_Factors", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Womens_Mass() As String
            Get
                Return ResourceManager.GetString("Womens_Mass", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Womens_Mass_Sht() As String
            Get
                Return ResourceManager.GetString("Womens_Mass_Sht", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Womens_Workout() As String
            Get
                Return ResourceManager.GetString("Womens_Workout", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Womens_Workout_Sht() As String
            Get
                Return ResourceManager.GetString("Womens_Workout_Sht", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
