/*
 * Checks by reflection that each listed program's My.MyApplication picks its own Form1 as the main
 * form, without running the application.
 */
using System;
using System.Reflection;
using Xunit;

namespace CsTests
{
    public class StartTests
    {
        /// <summary>The program's My.MyApplication opens its Form1 as the main form.</summary>
        [Theory]
        [InlineData(typeof(quiz7_01.Form1))]
        [InlineData(typeof(exam8_02.Form1))]
        [InlineData(typeof(exam6_02.Form1))]
        public void ApplicationOpensForm1(Type form)
        {
            const BindingFlags hidden = BindingFlags.Instance | BindingFlags.NonPublic;
            var type = form.Assembly.GetType(form.Namespace + ".My.MyApplication");
            // The true argument allows the non-public constructor. OnCreateMainForm and MainForm
            // are protected, which is why the non-public binding flags are needed.
            var application = Activator.CreateInstance(type, true);
            type.GetMethod("OnCreateMainForm", hidden).Invoke(application, null);
            Assert.IsType(form, type.GetProperty("MainForm", hidden).GetValue(application));
        }
    }
}
