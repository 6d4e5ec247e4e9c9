''' <summary>
''' Friend class with an empty body, visible only within its own assembly.
''' </summary>
Friend Class FormCalibrateGears

End Class
