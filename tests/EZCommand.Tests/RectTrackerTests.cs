/*
 * Checks that a RectTracker over a label inside a 1000-pixel panel maps 35 characters to the
 * panel's full width, and that 12 characters convert to a pixel width that converts back to 12.
 */
using System.Windows.Forms;
using Xunit;

namespace EZCommand.Tests
{
    public class RectTrackerTests
    {
        [Fact]
        public void TicketFieldWidthFollowsCharacterCount()
        {
            var panel = new Panel { Width = 1000, Height = 400 };
            var field = new Label { Parent = panel };
            var tracker = new RectTracker.RectTracker(field, panel);

            // Index 35 of PixelToCharMap must equal the panel's 1000-pixel width.
            Assert.Equal(tracker.PixelToCharMap[35], panel.Width);
            field.Width = tracker.FindFieldPixelWidthByCharacterLength(field, 12);
            Assert.Equal(12, tracker.FindFieldCharacterLengthByPixelWidth(field));
        }
    }
}
