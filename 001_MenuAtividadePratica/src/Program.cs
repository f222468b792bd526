/*
 * Starts the application by running a new Form1 as its main window.
 */
using System.Windows.Forms;

namespace Menu_AtividadePratica
{
    static class Program
    {
        static void Main() => Application.Run(new Form1());
    }
}
