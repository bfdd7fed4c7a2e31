/*
 * Checks that a newly constructed viewer host, never sited or given its native control, throws
 * InvalidActiveXStateException for each listed member call.
 */
namespace AxVideoViewer
{
  using System;
  using System.Windows.Forms;
  using Xunit;

  public class AxCViewerControlTests
  {
    [Fact]
    public void MembersThrowWhileNoControlIsAttached()
    {
      var viewer = new AxCViewerControl();
      // These locals exist only to supply the ref arguments; their values are never checked.
      int division = 0, time = 0, mode = 0;
      byte image = 0;
      var calls = new Action[]
      {
        () => { var hwnd = viewer.HWND; },
        () => viewer.DisplayMode(1),
        () => viewer.SendCGICommand("cmd"),
        () => viewer.SetIP("localhost"),
        () => viewer.SendVideoCommand("cmd"),
        () => viewer.GetDivision(ref division),
        () => viewer.SetDivChannel(1, 4, 0),
        () => viewer.GetTime(ref time, ref mode),
        () => viewer.PushImage(ref image, 1),
        () => viewer.GetImage(1, ref image),
      };
      foreach (var call in calls)
      {
        // Each call is asserted on its own, so the first member that does not throw fails the
        // test.
        Assert.Throws<AxHost.InvalidActiveXStateException>(call);
      }
    }
  }
}
