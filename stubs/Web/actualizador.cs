// Stand-in for the program's update installer (actualizador.exe), which the web stand-in serves:
// it installs nothing and only leaves the file actualizado.txt where it ran.
class Actualizador
{
    static void Main()
    {
        System.IO.File.WriteAllText("actualizado.txt", System.DateTime.Now.ToString("s"));
    }
}
