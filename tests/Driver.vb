Imports System.ComponentModel
Imports System.Configuration
Imports System.Reflection
Imports WindowsApplication1
Imports WindowsApplication1.My

' The tests share My.Settings and one display, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form1 as the program does: settings saved before a start, the form made with New and
''' shown, and clicks raised on its buttons.
''' </summary>
Module Driver

    ''' <summary>
    ''' Puts every saved setting back to its default, then saves the given name and value pairs,
    ''' as a previous run's close_save would have left them. Each default is set by hand, as
    ''' Mono's Reset keeps the values that an earlier process saved.
    ''' </summary>
    Sub SaveSettings(ParamArray pairs() As Object)
        For Each setting As SettingsProperty In MySettings.Default.Properties
            MySettings.Default(setting.Name) =
                TypeDescriptor.GetConverter(setting.PropertyType).ConvertFromInvariantString(setting.DefaultValue)
        Next
        For i As Integer = 0 To pairs.Length - 1 Step 2
            MySettings.Default(pairs(i)) = pairs(i + 1)
        Next
        MySettings.Default.Save()
    End Sub

    ''' <summary>
    ''' Shows the form, which runs Form1_Load (about 20 seconds here, as the page never loads) and
    ''' Form1_Shown.
    ''' </summary>
    Function Started(form As Form1) As Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Raises the button's Click event as a mouse click does, whether or not the form is shown.
    ''' </summary>
    Sub Click(button As Button)
        GetType(Button).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(button, {EventArgs.Empty})
    End Sub

End Module
