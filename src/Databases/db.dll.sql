-- db.dll: the extension codes the activation site granted (frmExtension).
CREATE TABLE extension (code TEXT);
