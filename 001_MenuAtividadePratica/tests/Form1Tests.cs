/*
 * Uses xUnit to check that a newly built Form1 has the expected title and a main menu strip whose
 * top-level menus and drop-down items match a fixed layout. Describe flattens each drop-down item
 * into one string, so each menu can be compared whole as an array.
 */
using System.Linq;
using System.Windows.Forms;
using Xunit;

namespace Menu_AtividadePratica.Tests
{
    public class Form1Tests
    {
        // Each item as "text|shortcut|enabled|checked"; "-" is a separator.
        [Fact]
        public void ShowsTheNotepadMenuBar()
        {
            using (var form = new Form1())
            {
                Assert.Equal("Menu do Notepad", form.Text);
                // Casting every top-level item to ToolStripMenuItem throws if any item is another
                // kind, and ToDictionary throws if two menus share the same text.
                var menus = form.MainMenuStrip.Items.Cast<ToolStripMenuItem>().ToDictionary(
                    menu => menu.Text,
                    menu => menu.DropDownItems.Cast<ToolStripItem>().Select(Describe).ToArray());

                Assert.Equal(new[] { "&File", "&Edit", "F&ormat", "&View", "&Help" }, menus.Keys);
                Assert.Equal(new[] { "New|Ctrl+N|True|False", "Open...|Ctrl+O|True|False", "Save|Ctrl+S|True|False",
                    "Save As...|None|True|False", "-", "Page Setup...|None|True|False", "Print...|Ctrl+P|True|False", "-",
                    "Exit|None|True|False" }, menus["&File"]);
                Assert.Equal(new[] { "Undo|Ctrl+Z|True|False", "-", "Cut|Ctrl+X|False|False", "Copy|Ctrl+C|False|False",
                    "Paste|Ctrl+V|True|False", "Delete|Delete|False|False", "-", "Find...|Ctrl+F|True|False", "Find Next|F3|True|False",
                    "Replace...|Ctrl+H|True|False", "Go To...|Ctrl+G|True|False", "-", "Select All|Ctrl+A|True|False",
                    "Time/Date|F5|True|False" }, menus["&Edit"]);
                // Word Wrap is the only item anywhere that is expected to be checked.
                Assert.Equal(new[] { "Word Wrap|None|True|True", "Font...|None|True|False" }, menus["F&ormat"]);
                Assert.Equal(new[] { "Status Bar|None|False|False" }, menus["&View"]);
                Assert.Equal(new[] { "View &Help|None|True|False", "&About Notepad|None|True|False" }, menus["&Help"]);
            }
        }

        /// <summary>
        /// Separators become "-". Shortcut keys are rendered through KeysConverter, so, for
        /// example, Control plus N appears as Ctrl+N.
        /// </summary>
        static string Describe(ToolStripItem item) => item is ToolStripMenuItem menuItem
            ? $"{menuItem.Text}|{new KeysConverter().ConvertToString(menuItem.ShortcutKeys)}|{menuItem.Enabled}|{menuItem.Checked}"
            : "-";
    }
}
