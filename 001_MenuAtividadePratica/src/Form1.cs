/*
 * Builds one window whose only content is a menu bar shaped like a plain-text editor's, with File,
 * Edit, Format, View and Help menus and their drop-down entries. The constructor runs
 * InitializeComponent. That method creates every menu object through the wrapper properties, nests
 * the entries into their menus, assigns shortcut and access keys, and adds the strip to the form.
 * No Click handlers are attached anywhere, so choosing an entry or pressing its shortcut does
 * nothing beyond closing the menu. Dispose releases the components container and then the base
 * form.
 */
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace Menu_AtividadePratica
{
    /// <summary>
    /// Each menu entry is a private field behind an internal virtual property, and
    /// InitializeComponent stores every object through these properties rather than the fields.
    /// </summary>
    public class Form1 : Form
    {
        /// <summary>
        /// The controls exist only after InitializeComponent returns, so any code added to this
        /// constructor must come after the call.
        /// </summary>
        public Form1() => InitializeComponent();

        /// <summary>
        /// Nothing shown assigns this container, so it stays null and Dispose skips it.
        /// </summary>
        private IContainer components;

        /// <summary>
        /// Backing field for the top-level strip, which reaches the screen only through
        /// Controls.Add and MainMenuStrip at the end of InitializeComponent.
        /// </summary>
        private MenuStrip _MenuStrip1;

        internal virtual MenuStrip MenuStrip1
        {
            get => _MenuStrip1;
            // Synchronized makes each setter lock this form instance while it writes the field.
            // The getters take no lock, so a read can run alongside a write.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _MenuStrip1 = value;
        }

        private ToolStripMenuItem _FileToolStripMenuItem;

        internal virtual ToolStripMenuItem FileToolStripMenuItem
        {
            get => _FileToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _FileToolStripMenuItem = value;
        }

        private ToolStripMenuItem _EditToolStripMenuItem;

        internal virtual ToolStripMenuItem EditToolStripMenuItem
        {
            get => _EditToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _EditToolStripMenuItem = value;
        }

        private ToolStripMenuItem _UndoToolStripMenuItem;

        internal virtual ToolStripMenuItem UndoToolStripMenuItem
        {
            get => _UndoToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _UndoToolStripMenuItem = value;
        }

        private ToolStripMenuItem _FormatToolStripMenuItem;

        internal virtual ToolStripMenuItem FormatToolStripMenuItem
        {
            get => _FormatToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _FormatToolStripMenuItem = value;
        }

        private ToolStripMenuItem _WordWrapToolStripMenuItem;

        /// <summary>
        /// Word Wrap starts with Checked and CheckState both set to checked, and no shown code
        /// toggles it, so the check mark stays on.
        /// </summary>
        internal virtual ToolStripMenuItem WordWrapToolStripMenuItem
        {
            get => _WordWrapToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _WordWrapToolStripMenuItem = value;
        }

        private ToolStripMenuItem _FontToolStripMenuItem;

        internal virtual ToolStripMenuItem FontToolStripMenuItem
        {
            get => _FontToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _FontToolStripMenuItem = value;
        }

        private ToolStripMenuItem _ViewToolStripMenuItem;

        internal virtual ToolStripMenuItem ViewToolStripMenuItem
        {
            get => _ViewToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _ViewToolStripMenuItem = value;
        }

        private ToolStripMenuItem _StatusBarToolStripMenuItem;

        /// <summary>
        /// Status Bar is created disabled, so it shows greyed out in the View menu and cannot be
        /// chosen.
        /// </summary>
        internal virtual ToolStripMenuItem StatusBarToolStripMenuItem
        {
            get => _StatusBarToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _StatusBarToolStripMenuItem = value;
        }

        private ToolStripMenuItem _HelpToolStripMenuItem;

        internal virtual ToolStripMenuItem HelpToolStripMenuItem
        {
            get => _HelpToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _HelpToolStripMenuItem = value;
        }

        private ToolStripMenuItem _ViewHelpToolStripMenuItem;

        internal virtual ToolStripMenuItem ViewHelpToolStripMenuItem
        {
            get => _ViewHelpToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _ViewHelpToolStripMenuItem = value;
        }

        private ToolStripMenuItem _AboutNotepadToolStripMenuItem;

        internal virtual ToolStripMenuItem AboutNotepadToolStripMenuItem
        {
            get => _AboutNotepadToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _AboutNotepadToolStripMenuItem = value;
        }

        private ToolStripMenuItem _NewToolStripMenuItem;

        internal virtual ToolStripMenuItem NewToolStripMenuItem
        {
            get => _NewToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _NewToolStripMenuItem = value;
        }

        private ToolStripMenuItem _OpenToolStripMenuItem;

        internal virtual ToolStripMenuItem OpenToolStripMenuItem
        {
            get => _OpenToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _OpenToolStripMenuItem = value;
        }

        private ToolStripMenuItem _SaveToolStripMenuItem;

        internal virtual ToolStripMenuItem SaveToolStripMenuItem
        {
            get => _SaveToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _SaveToolStripMenuItem = value;
        }

        private ToolStripMenuItem _SaveAsToolStripMenuItem;

        internal virtual ToolStripMenuItem SaveAsToolStripMenuItem
        {
            get => _SaveAsToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _SaveAsToolStripMenuItem = value;
        }

        /// <summary>
        /// Despite its name this holds a ToolStripSeparator, which draws the 6-pixel line in the
        /// File menu between Save As... and Page Setup.... ToolStripMenuItem1, 2, 3 and 5 are
        /// separators in the same way.
        /// </summary>
        private ToolStripSeparator _ToolStripMenuItem4;

        internal virtual ToolStripSeparator ToolStripMenuItem4
        {
            get => _ToolStripMenuItem4;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _ToolStripMenuItem4 = value;
        }

        private ToolStripMenuItem _PageSetupToolStripMenuItem;

        internal virtual ToolStripMenuItem PageSetupToolStripMenuItem
        {
            get => _PageSetupToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _PageSetupToolStripMenuItem = value;
        }

        private ToolStripMenuItem _PrintToolStripMenuItem;

        internal virtual ToolStripMenuItem PrintToolStripMenuItem
        {
            get => _PrintToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _PrintToolStripMenuItem = value;
        }

        private ToolStripSeparator _ToolStripMenuItem5;

        internal virtual ToolStripSeparator ToolStripMenuItem5
        {
            get => _ToolStripMenuItem5;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _ToolStripMenuItem5 = value;
        }

        private ToolStripMenuItem _ExitToolStripMenuItem;

        internal virtual ToolStripMenuItem ExitToolStripMenuItem
        {
            get => _ExitToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _ExitToolStripMenuItem = value;
        }

        private ToolStripSeparator _ToolStripMenuItem2;

        internal virtual ToolStripSeparator ToolStripMenuItem2
        {
            get => _ToolStripMenuItem2;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _ToolStripMenuItem2 = value;
        }

        private ToolStripMenuItem _CutToolStripMenuItem;

        /// <summary>
        /// Cut, Copy and Delete are created disabled, so their shortcuts Ctrl+X, Ctrl+C and Delete
        /// do not fire through this menu. Paste, with Ctrl+V, stays enabled.
        /// </summary>
        internal virtual ToolStripMenuItem CutToolStripMenuItem
        {
            get => _CutToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _CutToolStripMenuItem = value;
        }

        private ToolStripMenuItem _CopyToolStripMenuItem;

        internal virtual ToolStripMenuItem CopyToolStripMenuItem
        {
            get => _CopyToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _CopyToolStripMenuItem = value;
        }

        private ToolStripMenuItem _PasteToolStripMenuItem;

        internal virtual ToolStripMenuItem PasteToolStripMenuItem
        {
            get => _PasteToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _PasteToolStripMenuItem = value;
        }

        private ToolStripMenuItem _DeleteToolStripMenuItem;

        internal virtual ToolStripMenuItem DeleteToolStripMenuItem
        {
            get => _DeleteToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _DeleteToolStripMenuItem = value;
        }

        private ToolStripSeparator _ToolStripMenuItem1;

        internal virtual ToolStripSeparator ToolStripMenuItem1
        {
            get => _ToolStripMenuItem1;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _ToolStripMenuItem1 = value;
        }

        private ToolStripMenuItem _FindToolStripMenuItem;

        internal virtual ToolStripMenuItem FindToolStripMenuItem
        {
            get => _FindToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _FindToolStripMenuItem = value;
        }

        private ToolStripMenuItem _FindNextToolStripMenuItem;

        /// <summary>
        /// Find Next and Time/Date use bare function keys, F3 and F5, rather than a Control
        /// combination.
        /// </summary>
        internal virtual ToolStripMenuItem FindNextToolStripMenuItem
        {
            get => _FindNextToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _FindNextToolStripMenuItem = value;
        }

        private ToolStripMenuItem _ReplaceToolStripMenuItem;

        internal virtual ToolStripMenuItem ReplaceToolStripMenuItem
        {
            get => _ReplaceToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _ReplaceToolStripMenuItem = value;
        }

        private ToolStripMenuItem _GoToToolStripMenuItem;

        internal virtual ToolStripMenuItem GoToToolStripMenuItem
        {
            get => _GoToToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _GoToToolStripMenuItem = value;
        }

        private ToolStripSeparator _ToolStripMenuItem3;

        internal virtual ToolStripSeparator ToolStripMenuItem3
        {
            get => _ToolStripMenuItem3;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _ToolStripMenuItem3 = value;
        }

        private ToolStripMenuItem _SelectAllToolStripMenuItem;

        internal virtual ToolStripMenuItem SelectAllToolStripMenuItem
        {
            get => _SelectAllToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _SelectAllToolStripMenuItem = value;
        }

        private ToolStripMenuItem _TimeDateToolStripMenuItem;

        internal virtual ToolStripMenuItem TimeDateToolStripMenuItem
        {
            get => _TimeDateToolStripMenuItem;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _TimeDateToolStripMenuItem = value;
        }

        /// <summary>
        /// Follows the standard Dispose pattern: disposing is true for an explicit Dispose call and
        /// false when reached from a finalizer, and in that case managed objects are left alone.
        /// </summary>
        [DebuggerNonUserCode]
        protected override void Dispose(bool disposing)
        {
            // The try/finally makes base.Dispose run even if disposing the container throws.
            try
            {
                // Managed components are released only on an explicit dispose, and only when the
                // container is non-null.
                if (disposing && components != null)
                    components.Dispose();
            }
            finally
            {
                // Disposing the base Form also disposes the child controls in Controls, and
                // MenuStrip1 is one of them.
                base.Dispose(disposing);
            }
        }

        /// <summary>
        /// Creates every item first so the AddRange calls can reference them. Configuration is
        /// wrapped in SuspendLayout and ResumeLayout(false) on both strip and form to skip layout
        /// passes, and PerformLayout then applies one layout at the end. Each AddRange array gives
        /// the on-screen order. An ampersand in Text sets the Alt access key: "&amp;File" gives
        /// Alt+F, and "F&amp;ormat" uses O because F already belongs to File. Setting MainMenuStrip
        /// makes MenuStrip1 the form's main menu.
        /// </summary>
        [DebuggerStepThrough]
        private void InitializeComponent()
        {
            MenuStrip1 = new MenuStrip();
            FileToolStripMenuItem = new ToolStripMenuItem();
            EditToolStripMenuItem = new ToolStripMenuItem();
            UndoToolStripMenuItem = new ToolStripMenuItem();
            FormatToolStripMenuItem = new ToolStripMenuItem();
            WordWrapToolStripMenuItem = new ToolStripMenuItem();
            FontToolStripMenuItem = new ToolStripMenuItem();
            ViewToolStripMenuItem = new ToolStripMenuItem();
            StatusBarToolStripMenuItem = new ToolStripMenuItem();
            HelpToolStripMenuItem = new ToolStripMenuItem();
            ViewHelpToolStripMenuItem = new ToolStripMenuItem();
            AboutNotepadToolStripMenuItem = new ToolStripMenuItem();
            ToolStripMenuItem2 = new ToolStripSeparator();
            CutToolStripMenuItem = new ToolStripMenuItem();
            CopyToolStripMenuItem = new ToolStripMenuItem();
            PasteToolStripMenuItem = new ToolStripMenuItem();
            DeleteToolStripMenuItem = new ToolStripMenuItem();
            ToolStripMenuItem1 = new ToolStripSeparator();
            FindToolStripMenuItem = new ToolStripMenuItem();
            FindNextToolStripMenuItem = new ToolStripMenuItem();
            ReplaceToolStripMenuItem = new ToolStripMenuItem();
            GoToToolStripMenuItem = new ToolStripMenuItem();
            ToolStripMenuItem3 = new ToolStripSeparator();
            SelectAllToolStripMenuItem = new ToolStripMenuItem();
            TimeDateToolStripMenuItem = new ToolStripMenuItem();
            NewToolStripMenuItem = new ToolStripMenuItem();
            OpenToolStripMenuItem = new ToolStripMenuItem();
            SaveToolStripMenuItem = new ToolStripMenuItem();
            SaveAsToolStripMenuItem = new ToolStripMenuItem();
            ToolStripMenuItem4 = new ToolStripSeparator();
            PageSetupToolStripMenuItem = new ToolStripMenuItem();
            PrintToolStripMenuItem = new ToolStripMenuItem();
            ToolStripMenuItem5 = new ToolStripSeparator();
            ExitToolStripMenuItem = new ToolStripMenuItem();
            MenuStrip1.SuspendLayout();
            SuspendLayout();
            // 
            // MenuStrip1
            // 
            MenuStrip1.Items.AddRange(new ToolStripItem[] { FileToolStripMenuItem, EditToolStripMenuItem, FormatToolStripMenuItem, ViewToolStripMenuItem, HelpToolStripMenuItem });
            MenuStrip1.Location = new Point(0, 0);
            MenuStrip1.Name = "MenuStrip1";
            MenuStrip1.Size = new Size(370, 28);
            MenuStrip1.TabIndex = 0;
            MenuStrip1.Text = "MenuStrip1";
            // 
            // FileToolStripMenuItem
            // 
            FileToolStripMenuItem.DropDownItems.AddRange(new ToolStripItem[] { NewToolStripMenuItem, OpenToolStripMenuItem, SaveToolStripMenuItem, SaveAsToolStripMenuItem, ToolStripMenuItem4, PageSetupToolStripMenuItem, PrintToolStripMenuItem, ToolStripMenuItem5, ExitToolStripMenuItem });
            FileToolStripMenuItem.Name = "FileToolStripMenuItem";
            FileToolStripMenuItem.Size = new Size(44, 24);
            FileToolStripMenuItem.Text = "&File";
            // 
            // EditToolStripMenuItem
            // 
            EditToolStripMenuItem.DropDownItems.AddRange(new ToolStripItem[] { UndoToolStripMenuItem, ToolStripMenuItem2, CutToolStripMenuItem, CopyToolStripMenuItem, PasteToolStripMenuItem, DeleteToolStripMenuItem, ToolStripMenuItem1, FindToolStripMenuItem, FindNextToolStripMenuItem, ReplaceToolStripMenuItem, GoToToolStripMenuItem, ToolStripMenuItem3, SelectAllToolStripMenuItem, TimeDateToolStripMenuItem });
            EditToolStripMenuItem.Name = "EditToolStripMenuItem";
            EditToolStripMenuItem.Size = new Size(47, 24);
            EditToolStripMenuItem.Text = "&Edit";
            // 
            // UndoToolStripMenuItem
            // 
            UndoToolStripMenuItem.Name = "UndoToolStripMenuItem";
            UndoToolStripMenuItem.ShortcutKeys = Keys.Z | Keys.Control;
            UndoToolStripMenuItem.Size = new Size(193, 24);
            UndoToolStripMenuItem.Text = "Undo";
            // 
            // FormatToolStripMenuItem
            // 
            FormatToolStripMenuItem.DropDownItems.AddRange(new ToolStripItem[] { WordWrapToolStripMenuItem, FontToolStripMenuItem });
            FormatToolStripMenuItem.Name = "FormatToolStripMenuItem";
            FormatToolStripMenuItem.Size = new Size(68, 24);
            FormatToolStripMenuItem.Text = "F&ormat";
            // 
            // WordWrapToolStripMenuItem
            // 
            WordWrapToolStripMenuItem.Checked = true;
            WordWrapToolStripMenuItem.CheckState = CheckState.Checked;
            WordWrapToolStripMenuItem.Name = "WordWrapToolStripMenuItem";
            WordWrapToolStripMenuItem.Size = new Size(155, 24);
            WordWrapToolStripMenuItem.Text = "Word Wrap";
            // 
            // FontToolStripMenuItem
            // 
            FontToolStripMenuItem.Name = "FontToolStripMenuItem";
            FontToolStripMenuItem.Size = new Size(155, 24);
            FontToolStripMenuItem.Text = "Font...";
            // 
            // ViewToolStripMenuItem
            // 
            ViewToolStripMenuItem.DropDownItems.AddRange(new ToolStripItem[] { StatusBarToolStripMenuItem });
            ViewToolStripMenuItem.Name = "ViewToolStripMenuItem";
            ViewToolStripMenuItem.Size = new Size(53, 24);
            ViewToolStripMenuItem.Text = "&View";
            // 
            // StatusBarToolStripMenuItem
            // 
            StatusBarToolStripMenuItem.Enabled = false;
            StatusBarToolStripMenuItem.Name = "StatusBarToolStripMenuItem";
            StatusBarToolStripMenuItem.Size = new Size(144, 24);
            StatusBarToolStripMenuItem.Text = "Status Bar";
            // 
            // HelpToolStripMenuItem
            // 
            HelpToolStripMenuItem.DropDownItems.AddRange(new ToolStripItem[] { ViewHelpToolStripMenuItem, AboutNotepadToolStripMenuItem });
            HelpToolStripMenuItem.Name = "HelpToolStripMenuItem";
            HelpToolStripMenuItem.Size = new Size(53, 24);
            HelpToolStripMenuItem.Text = "&Help";
            // 
            // ViewHelpToolStripMenuItem
            // 
            ViewHelpToolStripMenuItem.Name = "ViewHelpToolStripMenuItem";
            ViewHelpToolStripMenuItem.Size = new Size(182, 24);
            ViewHelpToolStripMenuItem.Text = "View &Help";
            // 
            // AboutNotepadToolStripMenuItem
            // 
            AboutNotepadToolStripMenuItem.Name = "AboutNotepadToolStripMenuItem";
            AboutNotepadToolStripMenuItem.Size = new Size(182, 24);
            AboutNotepadToolStripMenuItem.Text = "&About Notepad";
            // 
            // ToolStripMenuItem2
            // 
            ToolStripMenuItem2.Name = "ToolStripMenuItem2";
            ToolStripMenuItem2.Size = new Size(190, 6);
            // 
            // CutToolStripMenuItem
            // 
            CutToolStripMenuItem.Enabled = false;
            CutToolStripMenuItem.Name = "CutToolStripMenuItem";
            CutToolStripMenuItem.ShortcutKeys = Keys.X | Keys.Control;
            CutToolStripMenuItem.Size = new Size(193, 24);
            CutToolStripMenuItem.Text = "Cut";
            // 
            // CopyToolStripMenuItem
            // 
            CopyToolStripMenuItem.Enabled = false;
            CopyToolStripMenuItem.Name = "CopyToolStripMenuItem";
            CopyToolStripMenuItem.ShortcutKeys = Keys.C | Keys.Control;
            CopyToolStripMenuItem.Size = new Size(193, 24);
            CopyToolStripMenuItem.Text = "Copy";
            // 
            // PasteToolStripMenuItem
            // 
            PasteToolStripMenuItem.Name = "PasteToolStripMenuItem";
            PasteToolStripMenuItem.ShortcutKeys = Keys.V | Keys.Control;
            PasteToolStripMenuItem.Size = new Size(193, 24);
            PasteToolStripMenuItem.Text = "Paste";
            // 
            // DeleteToolStripMenuItem
            // 
            DeleteToolStripMenuItem.Enabled = false;
            DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem";
            DeleteToolStripMenuItem.ShortcutKeys = Keys.Delete;
            DeleteToolStripMenuItem.Size = new Size(193, 24);
            DeleteToolStripMenuItem.Text = "Delete";
            // 
            // ToolStripMenuItem1
            // 
            ToolStripMenuItem1.Name = "ToolStripMenuItem1";
            ToolStripMenuItem1.Size = new Size(190, 6);
            // 
            // FindToolStripMenuItem
            // 
            FindToolStripMenuItem.Name = "FindToolStripMenuItem";
            FindToolStripMenuItem.ShortcutKeys = Keys.F | Keys.Control;
            FindToolStripMenuItem.Size = new Size(193, 24);
            FindToolStripMenuItem.Text = "Find...";
            // 
            // FindNextToolStripMenuItem
            // 
            FindNextToolStripMenuItem.Name = "FindNextToolStripMenuItem";
            FindNextToolStripMenuItem.ShortcutKeys = Keys.F3;
            FindNextToolStripMenuItem.Size = new Size(193, 24);
            FindNextToolStripMenuItem.Text = "Find Next";
            // 
            // ReplaceToolStripMenuItem
            // 
            ReplaceToolStripMenuItem.Name = "ReplaceToolStripMenuItem";
            ReplaceToolStripMenuItem.ShortcutKeys = Keys.H | Keys.Control;
            ReplaceToolStripMenuItem.Size = new Size(193, 24);
            ReplaceToolStripMenuItem.Text = "Replace...";
            // 
            // GoToToolStripMenuItem
            // 
            GoToToolStripMenuItem.Name = "GoToToolStripMenuItem";
            GoToToolStripMenuItem.ShortcutKeys = Keys.G | Keys.Control;
            GoToToolStripMenuItem.Size = new Size(193, 24);
            GoToToolStripMenuItem.Text = "Go To...";
            // 
            // ToolStripMenuItem3
            // 
            ToolStripMenuItem3.Name = "ToolStripMenuItem3";
            ToolStripMenuItem3.Size = new Size(190, 6);
            // 
            // SelectAllToolStripMenuItem
            // 
            SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem";
            SelectAllToolStripMenuItem.ShortcutKeys = Keys.A | Keys.Control;
            SelectAllToolStripMenuItem.Size = new Size(193, 24);
            SelectAllToolStripMenuItem.Text = "Select All";
            // 
            // TimeDateToolStripMenuItem
            // 
            TimeDateToolStripMenuItem.Name = "TimeDateToolStripMenuItem";
            TimeDateToolStripMenuItem.ShortcutKeys = Keys.F5;
            TimeDateToolStripMenuItem.Size = new Size(193, 24);
            TimeDateToolStripMenuItem.Text = "Time/Date";
            // 
            // NewToolStripMenuItem
            // 
            NewToolStripMenuItem.Name = "NewToolStripMenuItem";
            NewToolStripMenuItem.ShortcutKeys = Keys.N | Keys.Control;
            NewToolStripMenuItem.Size = new Size(176, 24);
            NewToolStripMenuItem.Text = "New";
            // 
            // OpenToolStripMenuItem
            // 
            OpenToolStripMenuItem.Name = "OpenToolStripMenuItem";
            OpenToolStripMenuItem.ShortcutKeys = Keys.O | Keys.Control;
            OpenToolStripMenuItem.Size = new Size(176, 24);
            OpenToolStripMenuItem.Text = "Open...";
            // 
            // SaveToolStripMenuItem
            // 
            SaveToolStripMenuItem.Name = "SaveToolStripMenuItem";
            SaveToolStripMenuItem.ShortcutKeys = Keys.S | Keys.Control;
            SaveToolStripMenuItem.Size = new Size(176, 24);
            SaveToolStripMenuItem.Text = "Save";
            // 
            // SaveAsToolStripMenuItem
            // 
            SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem";
            SaveAsToolStripMenuItem.Size = new Size(176, 24);
            SaveAsToolStripMenuItem.Text = "Save As...";
            // 
            // ToolStripMenuItem4
            // 
            ToolStripMenuItem4.Name = "ToolStripMenuItem4";
            ToolStripMenuItem4.Size = new Size(173, 6);
            // 
            // PageSetupToolStripMenuItem
            // 
            PageSetupToolStripMenuItem.Name = "PageSetupToolStripMenuItem";
            PageSetupToolStripMenuItem.Size = new Size(176, 24);
            PageSetupToolStripMenuItem.Text = "Page Setup...";
            // 
            // PrintToolStripMenuItem
            // 
            PrintToolStripMenuItem.Name = "PrintToolStripMenuItem";
            PrintToolStripMenuItem.ShortcutKeys = Keys.P | Keys.Control;
            PrintToolStripMenuItem.Size = new Size(176, 24);
            PrintToolStripMenuItem.Text = "Print...";
            // 
            // ToolStripMenuItem5
            // 
            ToolStripMenuItem5.Name = "ToolStripMenuItem5";
            ToolStripMenuItem5.Size = new Size(173, 6);
            // 
            // ExitToolStripMenuItem
            // 
            ExitToolStripMenuItem.Name = "ExitToolStripMenuItem";
            ExitToolStripMenuItem.Size = new Size(176, 24);
            ExitToolStripMenuItem.Text = "Exit";
            // 
            // Form1
            // 
            AutoScaleDimensions = new SizeF(8f, 16f);
            AutoScaleMode = AutoScaleMode.Font;
            ClientSize = new Size(370, 255);
            Controls.Add(MenuStrip1);
            MainMenuStrip = MenuStrip1;
            Name = "Form1";
            Text = "Menu do Notepad";
            MenuStrip1.ResumeLayout(false);
            MenuStrip1.PerformLayout();
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
