/*
 * Visual Studio package that places the toolbox items found in the assemblies containing
 * Elegant.Ui.Control and Elegant.Ui.Ribbon on an "Elegant UI" toolbox tab. The constructor hooks
 * two toolbox events. First initialization installs the items. An upgrade removes them and then
 * installs them again. Install and remove walk the same two assemblies, so they act on the same
 * item set.
 */
using System;
using System.ComponentModel.Design;
using System.Runtime.InteropServices;
using System.Drawing.Design;
using Microsoft.VisualStudio.Shell.Interop;
using Microsoft.VisualStudio.Shell;
using Elegant.Ui;

[ProvideLoadKey("standard", "1.0", "Elegant UI", "Sample Vendor", 150)]
[PackageRegistration(UseManagedResourcesOnly = true)]
[ProvideToolboxItems(2)]
[DefaultRegistryRoot(@"Software\Microsoft\VisualStudio\9.0")]
[Guid("4047259f-ec66-486d-bfb5-cf529666bc1d")]
public class PackageToolbox : Package
{
    public PackageToolbox()
    {
        ToolboxInitialized += new EventHandler(PackageToolbox_ToolboxInitialized);
        ToolboxUpgraded += new EventHandler(PackageToolbox_ToolboxUpgraded);
    }

    private void InstallToolboxItems()
    {
        IToolboxService toolbox = (IToolboxService)GetService(typeof(IToolboxService));

        foreach (ToolboxItem item in ToolboxService.GetToolboxItems(typeof(Elegant.Ui.Control).Assembly, null))
            toolbox.AddToolboxItem(item, "Elegant UI");

        foreach (ToolboxItem item in ToolboxService.GetToolboxItems(typeof(Elegant.Ui.Ribbon).Assembly, null))
            toolbox.AddToolboxItem(item, "Elegant UI");
    }

    void PackageToolbox_ToolboxInitialized(object sender, EventArgs e)
    {
        InstallToolboxItems();
    }

    void PackageToolbox_ToolboxUpgraded(object sender, EventArgs e)
    {
        // Removing first clears the items from the earlier install before they are added again.
        RemoveToolboxItems();
        InstallToolboxItems();
    }

    private void RemoveToolboxItems()
    {
        IToolboxService toolbox = (IToolboxService)GetService(typeof(IToolboxService));

        foreach (ToolboxItem item in ToolboxService.GetToolboxItems(typeof(Elegant.Ui.Control).Assembly, null))
            toolbox.RemoveToolboxItem(item);

        foreach (ToolboxItem item in ToolboxService.GetToolboxItems(typeof(Elegant.Ui.Ribbon).Assembly, null))
            toolbox.RemoveToolboxItem(item);
    }

}
