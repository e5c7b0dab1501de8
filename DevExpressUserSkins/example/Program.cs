using System;
using DevExpress.UserSkins;

// Example: lists the skins that DashboardSkins describes, one "name: description" a line.
static class Program
{
    static void Main()
    {
        var skins = new DashboardSkins();
        foreach (var info in new[] { skins.SkinInfo1, skins.SkinInfo2, skins.SkinInfo3, skins.SkinInfo4, skins.SkinInfo5, skins.SkinInfo6 })
            Console.WriteLine(info[0] + ": " + info[1]);
    }
}
