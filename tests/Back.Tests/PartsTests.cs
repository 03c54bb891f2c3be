/*
 * Checks that ObjectCode members keep fixed integer values, that the StartUp flags of two Dump
 * classes read true after being set false, and that three assemblies report one shared version.
 */
using System;
using OpenVDF;
using Xunit;

public class PartsTests
{
    [Fact]
    public void ObjectCodesKeepTheValuesReadFromAFile()
    {
        Assert.Equal(ObjectCode.COD_LINE, (ObjectCode)7);
        Assert.Equal(ObjectCode.COD_LAYOUT, (ObjectCode)22);
        Assert.Equal(ObjectCode.COD_UNKNOWN, (ObjectCode)100);
        // COD_ATTRIB and COD_ATTRIBDEF both hold the value 2, so the two names denote the same
        // enum value.
        Assert.Equal(2, (int)ObjectCode.COD_ATTRIB);
        Assert.Equal(2, (int)ObjectCode.COD_ATTRIBDEF);
        // Enum.IsDefined shows that 50 has no named member.
        Assert.False(Enum.IsDefined(typeof(ObjectCode), 50));
    }

    [Fact]
    public void StartUpStaysTrueAfterAnAssignment()
    {
        vdScrollableControl.Dump.StartUp = false;
        RenderFormats.Dump.StartUp = false;
        Assert.True(vdScrollableControl.Dump.StartUp);
        Assert.True(RenderFormats.Dump.StartUp);
    }

    [Fact]
    public void EachAssemblyTakesItsVersionFromItsConstants()
    {
        var expected = new Version(6, 6024, 1, 0);
        Assert.Equal(expected, typeof(ObjectCode).Assembly.GetName().Version);
        Assert.Equal(expected, typeof(vdScrollableControl.Dump).Assembly.GetName().Version);
        Assert.Equal(expected, typeof(RenderFormats.Dump).Assembly.GetName().Version);
    }
}
