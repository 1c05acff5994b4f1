''' <summary>The host's part: runs the MNRestaurant form named by the first argument.</summary>
Module Program
    Sub Main(ByVal args() As String)
        Application.EnableVisualStyles()
        Application.Run(DirectCast(Activator.CreateInstance(GetType(MNRestaurant.RSTDeviceProfileForm).Assembly.GetType("MNRestaurant." & args(0), True)), Form))
    End Sub
End Module
