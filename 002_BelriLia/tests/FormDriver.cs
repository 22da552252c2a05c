// Test helper: starts the harness as Program does and drives its controls by name, as a user does.
using System.Linq;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

static class FormDriver
{
    /// <summary>Creates and shows the main form the way Program.Main hands it to Application.Run.</summary>
    public static Form Start()
    {
        var form = new BelriLia.RgrTest_Tabbed();
        form.Show();
        Application.DoEvents();
        return form;
    }

    public static T Ctl<T>(this Form form, string name) where T : Control =>
        (T)form.Controls.Find(name, true).Single();

    /// <summary>Brings the button's tab page to the front, then clicks the button.</summary>
    public static void Click(Form form, string name)
    {
        var btn = form.Ctl<Button>(name);
        for (var p = btn.Parent; p != null; p = p.Parent)
            if (p is TabPage page) ((TabControl)page.Parent).SelectedTab = page;
        btn.PerformClick();
        Application.DoEvents();
    }

    public static string Text(Form form, string name) => form.Ctl<Control>(name).Text;
}
