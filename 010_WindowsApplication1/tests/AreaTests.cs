/*
 * Checks that the form's label shows the area for a typed radius, and 0.0 for non-numeric text.
 */
using Xunit;

namespace WindowsApplication1
{
    public class AreaTests
    {
        [Fact]
        public void TheAreaFollowsTheTypedRadius()
        {
            var main = new AreaForm();
            main.Show();
            main.RadiusText.Text = "2";
            // Pi times 2 squared is 12.566, expected here as 12.6.
            Assert.Equal("12.6", main.DisplayLabel.Text);
            main.RadiusText.Text = "abc";
            Assert.Equal("0.0", main.DisplayLabel.Text);
        }
    }
}
