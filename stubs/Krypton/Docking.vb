' Stand-in for ComponentFactory.Krypton.Docking: the dockable navigator is used here as a plain navigator.
Imports ComponentFactory.Krypton.Navigator

Namespace ComponentFactory.Krypton.Docking

    Public Class KryptonDockableNavigator
        Inherits KryptonNavigator
    End Class

End Namespace
