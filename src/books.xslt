<xsl:stylesheet version="1.0" xmlns:xsl="http://www.w3.org/1999/XSL/Transform">
  <xsl:output method="html" />
  <xsl:template match="/books">
    <table border="1">
      <tr><th>Title</th><th>Author</th></tr>
      <xsl:for-each select="book">
        <tr><td><xsl:value-of select="title" /></td><td><xsl:value-of select="author" /></td></tr>
      </xsl:for-each>
    </table>
  </xsl:template>
</xsl:stylesheet>
